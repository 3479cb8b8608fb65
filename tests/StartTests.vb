Imports System.Collections.ObjectModel
Imports System.Reflection

Public Class StartTests
    Inherits TestDatabase

    ' The main form that the program's start makes for these command-line arguments.
    Private Shared Function MainFormFor(ByVal ParamArray args() As String) As Form
        ' Sets the command line through the non-public InternalCommandLine, then calls
        ' OnCreateMainForm as startup does and reads back the main form it set, without running
        ' the application.
        Dim app As New My.MyApplication()
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        GetType(Microsoft.VisualBasic.ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", flags).SetValue(app, New ReadOnlyCollection(Of String)(args))
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return GetType(My.MyApplication).GetProperty("MainForm", flags).GetValue(app)
    End Function

    <Fact>
    Public Sub TheFirstArgumentNamesTheFormThatOpensAndFrmPosIsTheDefault()
        ' With no argument, the main form is frm_POS.
        Assert.IsType(Of frm_POS)(MainFormFor())
        For Each name As String In {"Form1", "frm_POS", "frm_Items", "frm_category", "frm_vendors", "uploadfiles"}
            ' Each named form must be the one created, and it must show.
            Dim form As Form = MainFormFor(name)
            form.Show()
            Assert.Equal(name, form.GetType().Name)
            Assert.True(form.Visible)
        Next
    End Sub

End Class
