Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents ListBox1 As System.Windows.Forms.ListBox

  'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
      If disposing Then
          If Not (components Is Nothing) Then
              components.Dispose()
          End If
      End If
      MyBase.Dispose(disposing)
  End Sub
  Friend WithEvents Label2 As System.Windows.Forms.Label

  'Windows フォーム デザイナで必要です。
  Private components As System.ComponentModel.IContainer
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents anslbl As System.Windows.Forms.Label

  'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.ListBox1 = New System.Windows.Forms.ListBox
    Me.Label3 = New System.Windows.Forms.Label
    Me.Button1 = New System.Windows.Forms.Button
    Me.Label4 = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.Label6 = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Me.anslbl = New System.Windows.Forms.Label
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label1.Location = New System.Drawing.Point(8, 8)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(432, 32)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "FTPのレスポンスコード検索アプリケーション"
    '
    'Label2
    '
    Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
    Me.Label2.Location = New System.Drawing.Point(56, 40)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(320, 40)
    Me.Label2.TabIndex = 1
    Me.Label2.Text = "ResFTP　Searcher"
    '
    'ListBox1
    '
    Me.ListBox1.ItemHeight = 12
    Me.ListBox1.Items.AddRange(New Object() {"110", "120", "125", "150", "200", "202", "211", "212", "213", "214", "215", "220", "221", "225", "226", "227", "230", "250", "257", "331", "332", "350", "421", "425", "426", "450", "451", "452", "500", "501", "502", "503", "504", "530", "532", "550", "551", "552", "553"})
    Me.ListBox1.Location = New System.Drawing.Point(16, 112)
    Me.ListBox1.Name = "ListBox1"
    Me.ListBox1.Size = New System.Drawing.Size(56, 136)
    Me.ListBox1.TabIndex = 2
    '
    'Label3
    '
    Me.Label3.Location = New System.Drawing.Point(8, 88)
    Me.Label3.Name = "Label3"
    Me.Label3.TabIndex = 3
    Me.Label3.Text = "レスポンスコードを選択してください "
    '
    'Button1
    '
    Me.Button1.BackColor = System.Drawing.SystemColors.ScrollBar
    Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Button1.Location = New System.Drawing.Point(120, 160)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(104, 40)
    Me.Button1.TabIndex = 4
    Me.Button1.Text = "レスポンスコードを検索"
    '
    'Label4
    '
    Me.Label4.Location = New System.Drawing.Point(112, 88)
    Me.Label4.Name = "Label4"
    Me.Label4.TabIndex = 3
    Me.Label4.Text = "選択されたレスポンスコード"
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.SystemColors.Info
    Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label5.Location = New System.Drawing.Point(120, 120)
    Me.Label5.Name = "Label5"
    Me.Label5.TabIndex = 5
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label6
    '
    Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label6.Location = New System.Drawing.Point(80, 160)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(32, 32)
    Me.Label6.TabIndex = 6
    Me.Label6.Text = "→"
    '
    'Label7
    '
    Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label7.Location = New System.Drawing.Point(232, 168)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(32, 32)
    Me.Label7.TabIndex = 6
    Me.Label7.Text = "→"
    '
    'anslbl
    '
    Me.anslbl.BackColor = System.Drawing.SystemColors.ControlLight
    Me.anslbl.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.anslbl.ForeColor = System.Drawing.SystemColors.Highlight
    Me.anslbl.Location = New System.Drawing.Point(272, 88)
    Me.anslbl.Name = "anslbl"
    Me.anslbl.Size = New System.Drawing.Size(144, 168)
    Me.anslbl.TabIndex = 7
    Me.anslbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Form1
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
    Me.ClientSize = New System.Drawing.Size(432, 266)
    Me.Controls.Add(Me.anslbl)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.ListBox1)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Label7)
    Me.Name = "Form1"
    Me.Text = "ResFTP　Searcher"
    Me.ResumeLayout(False)

  End Sub

End Class
