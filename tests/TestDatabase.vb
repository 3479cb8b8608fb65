Imports System.Globalization
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts on a fresh database, made from src/jaldalio_DB.sql in a temporary DataDirectory.
''' </summary>
Public MustInherit Class TestDatabase
    Implements IDisposable

    Protected ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "jaldalio-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        ' Under a test host Mono's settings provider reads no jaldalio.exe.config, so its value is set here.
        Dim config As Configuration.Configuration = Configuration.ConfigurationManager.OpenExeConfiguration(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "jaldalio.exe"))
        Dim section As Configuration.ClientSettingsSection = config.GetSectionGroup("applicationSettings").Sections("jaldalio.My.MySettings")
        My.MySettings.Default("jaldalio_DBConnectionString") = section.Settings.Get("jaldalio_DBConnectionString").Value.ValueXml.InnerText
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "jaldalio_DB.sql")))
    End Sub

    ' Runs the SQL with @p0, @p1, ... as parameters; returns the rows it reads.
    Protected Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(folder, "jaldalio_DB.db"))
            connection.Open()
            Dim command As New SqliteCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.Add(New SqliteParameter("@p" & i, values(i)))
            Next
            Dim table As New DataTable()
            table.Load(command.ExecuteReader())
            Return table
        End Using
    End Function

    Protected Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Query(sql, values)
    End Sub

    Protected Function AddItem(ByVal barcode As String, ByVal description As String, ByVal priceselling As String, ByVal pricebuy As Integer) As Integer
        Execute("INSERT INTO tbl_items (Barcode, Item_Description, priceselling, pricebuy) VALUES (@p0, @p1, @p2, @p3)", barcode, description, priceselling, pricebuy)
        Return CInt(Query("SELECT MAX(pk_items) FROM tbl_items").Rows(0)(0))
    End Function

    ' Raises a control's event the way the drop-down arrow does.
    Protected Shared Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal e As EventArgs)
        control.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {e})
    End Sub

    ' Hands a window message to a control as the message loop does: first to its key preprocessing, then to it.
    Private Shared Sub Send(ByVal control As Control, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)
        Dim m As Message = Message.Create(control.Handle, msg, New IntPtr(wParam), New IntPtr(lParam))
        If control.PreProcessControlMessage(m) = PreProcessControlState.MessageProcessed Then Return
        control.GetType().GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {m})
        ' A key that no control took as a command goes on as the character it types.
        If msg = &H100 Then Send(control, &H102, wParam, lParam)
    End Sub

    ' Presses keys in a control, as the keyboard does.
    Protected Shared Sub Press(ByVal control As Control, ByVal ParamArray keys() As Keys)
        For Each key As Keys In keys
            Send(control, &H100, key, 0)
        Next
    End Sub

    ' Clicks a toolbar button with the mouse: over it, down and up.
    Protected Shared Sub Click(ByVal item As ToolStripItem)
        Dim at As Integer = (item.Bounds.Top + 5) << 16 Or (item.Bounds.Left + 5)
        For Each msg As Integer In {&H200, &H201, &H202}
            Send(item.Owner, msg, If(msg = &H201, 1, 0), at)
        Next
    End Sub

    ' Hands the next modal dialog, once it shows, to answer, which answers it as a user does.
    Protected Shared Sub AnswerDialog(ByVal answer As Action(Of Form))
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Dispose()
                                   answer(dialog)
                               End Sub
        timer.Start()
    End Sub

    ' Types into a box as a user does: with the focus in it, the form's Validate writes the text to its row.
    Protected Shared Sub Type(ByVal box As Control, ByVal text As String)
        box.Focus()
        box.Text = text
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        Directory.Delete(folder, True)
    End Sub

End Class
