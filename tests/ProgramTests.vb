<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ProgramTests

    ''' <summary>
    ''' Clicks the control keyed "btnOK" on the given form; if that control is missing or is not a
    ''' Button, the cast or the click throws and the test fails.
    ''' </summary>
    Private Shared Sub PressOK(form As Form)
        CType(form.Controls("btnOK"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartOpensHelpWindowAndOKEndsProgram()
        Dim app = Global.EM_Aware_Calculator.My.MyProject.Application
        Dim opened As Form = Nothing
        ' Runs on each idle pass of the message loop; the null check limits it to one click on the
        ' first open form, which lets Run return.
        Dim onIdle As EventHandler =
            Sub()
                If opened Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    opened = Application.OpenForms(0)
                    PressOK(opened)
                End If
            End Sub
        ' Attached before Run because Run blocks until the message loop ends.
        AddHandler Application.Idle, onIdle
        Try
            app.Run(New String() {})
        Finally
            ' Detaching here stops the shared Idle handler from firing in later tests.
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.IsType(Of Global.EM_Aware_Calculator.Form2)(opened)
        Assert.True(opened.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpWindowShowsTitleAndWholeHelpAndOKCloses()
        Using help As New Global.EM_Aware_Calculator.Form2()
            help.Show()
            Assert.Equal("CALLAREL EM Aware Calculator, Version 3.0.4", help.Text)
            Dim text = help.Controls("rbxHelp").Text
            Dim parts = {"This is utility application for calculating estimated ESD Event strength data",
                         "To use this program, follow the instructions below:",
                         "   1. Select the model used", "   2. Adjust the Distance slider",
                         "   3. Adjust the EM Aware Output", "   4. The estimated discharge strength",
                         "Note: ESD Event strength values", "© 2016 Mellelor Industries"}
            ' IndexOf searches from the end of the previous match and returns -1 when nothing
            ' follows, so found >= at enforces order.
            Dim at = 0
            For Each part In parts
                Dim found = text.IndexOf(part, at, StringComparison.Ordinal)
                Assert.True(found >= at, "missing or out of order: " & part)
                at = found + part.Length
            Next
            ' Rules out any text before the first part or after the last.
            Assert.True(text.StartsWith(parts(0)) AndAlso text.EndsWith(parts(parts.Length - 1)))
            PressOK(help)
            Assert.True(help.IsDisposed)
        End Using
    End Sub
End Class
