' Tests begin behind the activation check: Form1 is created but never shown, so Form1_Load does not run.
Public Class Form1Tests

    ''' <summary>
    ''' Tests write this temp file directly to set up the activation state before each check, and it
    ''' is never deleted afterwards.
    ''' </summary>
    Private ReadOnly activationFile As String = Path.Combine(Path.GetTempPath(), "SystemER.txt")

    Private Shared Sub Click(button As Control)
        ' OnClick is protected, so reflection raises the Click event on a form that is never
        ' shown, for any Control rather than only a Button.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(button, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub SubmitShowsPdsrNumber()
        ' The key line is "TESTKEY1-" followed by a date eight days from today, in the current
        ' culture's date format.
        File.WriteAllLines(activationFile, {"TESTKEY1-" & Today.AddDays(8)})
        Using form As New Ixravex.Form1()
            Click(form.Controls("ButtonSubmit"))
            Dim text As String = form.Controls("LabelOutput").Text
            Assert.StartsWith("PDSR : ", text)
            ' Substring(7) skips the seven characters of "PDSR : ", leaving only the digits.
            Dim number As Long = CLng(text.Substring(7))
            Assert.InRange(number, 9999999L, 999999999L)
        End Using
    End Sub

    <Fact>
    Public Sub NewClearsTextBoxes()
        Using form As New Ixravex.Form1()
            For Each name As String In {"TextBoxFirstName", "TextBoxEmail", "TextBox7"}
                form.Controls(name).Text = "typed"
            Next
            Click(form.Controls("ButtonNew"))
            For Each ctrl As Control In form.Controls
                ' Every TextBox on the form must be empty, not just the three filled above.
                If TypeOf ctrl Is TextBox Then Assert.Equal("", ctrl.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ActivationFileRules()
        Using form As New Ixravex.Form1()
            File.WriteAllText(activationFile, "")
            ' An empty file must yield Nothing.
            Assert.Null(form.lastlineread())
            File.WriteAllLines(activationFile, {"TESTKEY1-01/01/2026", "TESTKEY2-01/02/2026"})
            Assert.Equal("TESTKEY2-01/02/2026", form.lastlineread())
            Assert.True(form.alreadyused("TESTKEY1"))
            Assert.False(form.alreadyused("TESTKEY3"))
        End Using
    End Sub
End Class
