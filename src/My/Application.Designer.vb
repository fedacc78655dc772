Option Strict On
Option Explicit On


Namespace My
    
    'The program's start: Form2 is its only form, so it is the main form.
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New()
            Me.SaveMySettingsOnExit = True
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EM_Aware_Calculator.Form2
        End Sub
    End Class
End Namespace
