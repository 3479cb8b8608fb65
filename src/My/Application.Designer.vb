Option Strict Off
Option Explicit On

Namespace My
    
    'NOTE: This file is auto-generated; do not modify it directly.  To make changes,
    ' or if you encounter build errors in this file, go to the Project Designer
    ' (go to Project Properties or double-click the My Project node in
    ' Solution Explorer), and make changes on the Application tab.
    '
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        'The form named by the first command-line argument (Form1, frm_POS, frm_Items, frm_category,
        'frm_vendors or uploadfiles) is the main form; frm_POS when none is given.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Dim formName As String = "frm_POS"
            If (Me.CommandLineArgs.Count > 0) Then
                formName = Me.CommandLineArgs(0)
            End If
            Me.MainForm = CallByName(My.Forms, formName, CallType.Get)
        End Sub
    End Class
End Namespace
