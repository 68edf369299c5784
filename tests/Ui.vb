Imports System.IO
Imports System.Reflection

''' <summary>
''' Starts the main window on a fresh temporary database and answers the modal windows a click opens.
''' </summary>
Module Ui
    Function StartMain() As FrmMain
        DbPath = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
        Dim main As New FrmMain()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Clicks item and returns the MDI child window that it opened.
    ''' </summary>
    Function Open(Of T As Form)(ByVal main As FrmMain, ByVal item As ToolStripItem) As T
        item.PerformClick()
        Application.DoEvents()
        Return main.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' A control of a window, by its name.
    ''' </summary>
    Function Member(ByVal owner As Object, ByVal name As String) As Object
        Return owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(owner)
    End Function

    Function Rows(ByVal sql As String) As String()
        Return New DataBase().GetTable(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    ''' <summary>
    ''' The rows that a grid shows, each as its cells joined by "|".
    ''' </summary>
    Function Rows(ByVal grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToArray()
    End Function

    ''' <summary>
    ''' Runs click; each message box it shows is closed, each other modal window is handed to answer
    ''' (which must close it). Returns the message texts and window titles in the order shown.
    ''' </summary>
    Function Modal(ByVal click As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso Not handled.Contains(x))
                If f Is Nothing Then Return
                handled.Add(f)
                Dim message = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                seen.Add(If(message Is Nothing, f.Text, message.GetValue(f)))
                If answer Is Nothing OrElse message IsNot Nothing Then f.Close() Else f.BeginInvoke(answer, f)
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return seen
    End Function
End Module
