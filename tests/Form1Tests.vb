' Drives Form1 through its own controls, as a user does: pick a code in ListBox1, press Button1.
Public Class Form1Tests

    ''' <summary>
    ''' Sets the selection before clicking, so the click sees the chosen code; if either control
    ''' name is missing, CType yields Nothing and the member call throws.
    ''' </summary>
    Private Shared Sub Pick(form As Form1, code As String)
        CType(form.Controls("ListBox1"), ListBox).SelectedItem = code
        CType(form.Controls("Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub ProgramStartsOnForm1()
        ' Passes only when the assembly's entry point is declared on Form1's type.
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Using form As New Form1()
            form.Show()
            Assert.True(form.Visible)
            ' The title has a full-width space between the two words, so an ordinary space would
            ' fail this comparison.
            Assert.Equal("ResFTP　Searcher", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PickedCodeShowsItsOwnExplanation()
        Using form As New Form1()
            form.Show()
            Pick(form, "120")
            Assert.Equal("120", form.Controls("Label5").Text)
            Assert.Equal("サービスは停止しているが、【数字】分後に準備できる", form.Controls("anslbl").Text)
            ' Picking a second code on the same form checks that each click replaces both labels
            ' instead of keeping the first result.
            Pick(form, "227")
            Assert.Equal("227", form.Controls("Label5").Text)
            Assert.Equal("PASVコマンドへのレスポンス。h1～h4はIPアドレス、p1～p2はポート番号を示す", form.Controls("anslbl").Text)
        End Using
    End Sub

    <Fact>
    Public Sub NothingPickedLeavesLabelsAsTheyWere()
        Using form As New Form1()
            form.Show()
            Pick(form, "553")
            Dim answer As String = form.Controls("anslbl").Text
            ' Clears the selection and clicks directly, bypassing Pick, so a click with nothing
            ' selected must leave both labels showing the 553 results.
            CType(form.Controls("ListBox1"), ListBox).ClearSelected()
            CType(form.Controls("Button1"), Button).PerformClick()
            Assert.Equal("553", form.Controls("Label5").Text)
            Assert.Equal(answer, form.Controls("anslbl").Text)
        End Using
    End Sub
End Class
