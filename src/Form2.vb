' Shows a help dialog: on load it fills a rich text box with usage steps and a disclaimer, and the
' OK button closes the form.
Option Explicit On

Imports System.Windows.Forms

Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "CALLAREL EM Aware Calculator, Version 3.0.4"

        ' Every line appends to the box's current text instead of replacing it, so any text set in
        ' the designer stays in front of the help.
        rbxHelp.Text = rbxHelp.Text & "This is utility application for calculating estimated ESD Event strength data from EM Aware ® ESD monitors (U.S. Patent 6.563.319" & vbNewLine
        ' Appending a lone vbNewLine adds an empty line that separates the paragraphs.
        rbxHelp.Text = rbxHelp.Text & vbNewLine
        rbxHelp.Text = rbxHelp.Text & "To use this program, follow the instructions below:" & vbNewLine
        rbxHelp.Text = rbxHelp.Text & vbNewLine
        rbxHelp.Text = rbxHelp.Text & "   1. Select the model used for your measurements, and set the antenna used (local or remote)" & vbNewLine
        rbxHelp.Text = rbxHelp.Text & vbNewLine
        rbxHelp.Text = rbxHelp.Text & "   2. Adjust the Distance slider to reflect the distance of the EM Aware from ESD source." & vbNewLine
        rbxHelp.Text = rbxHelp.Text & vbNewLine
        rbxHelp.Text = rbxHelp.Text & "   3. Adjust the EM Aware Output dBμV slider to reflect the output value from the LCD or SMP." & vbNewLine
        rbxHelp.Text = rbxHelp.Text & vbNewLine
        rbxHelp.Text = rbxHelp.Text & "   4. The estimated discharge strength will be displayed  under Estimated True ESD Voltage." & vbNewLine
        rbxHelp.Text = rbxHelp.Text & vbNewLine
        rbxHelp.Text = rbxHelp.Text & vbNewLine

        rbxHelp.Text = rbxHelp.Text & "Note: ESD Event strength values calculated by this application are for estimates ONLY. Users are encouraged to perform their own characterization in their specific environment" & vbNewLine
        rbxHelp.Text = rbxHelp.Text & vbNewLine
        rbxHelp.Text = rbxHelp.Text & vbNewLine
        ' The last line has no trailing newline, so the text does not end on an empty line.
        rbxHelp.Text = rbxHelp.Text & "© 2016 Mellelor Industries"
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The form holds no input, so closing discards nothing.
        Me.Close()
    End Sub
End Class
