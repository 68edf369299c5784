Imports System.Windows
Public Class FrmSJZD
    Dim s As DataBase
    Dim Dv, Dv1 As DataView
    Dim DT As DataTable

#Region "窗体事件"
    Private Sub Tool_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The toolbar and the context menu share these handlers, which pass Nothing, so tAdd_Click,
    ''' tDel_Click and tSave_Click must not read sender or e.
    ''' </summary>
    Private Sub Tool_Add(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAdd.Click, tsmAdd_lb.Click
        tAdd_Click(Nothing, Nothing)
    End Sub
    Private Sub Tool_Del(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click, tsmDel_lb.Click
        tDel_Click(Nothing, Nothing)
    End Sub
    Private Sub Tool_Save(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click, tsmSave_lb.Click
        tSave_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' The combo stays visible only while it holds focus.
    ''' </summary>
    Private Sub Contral_Lost(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGZB.Leave
        Me.cboGZB.Visible = False
    End Sub
    Private Sub Contral_lost1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRYLB.Leave
        Me.cboRYLB.Visible = False
    End Sub
 
#End Region
End Class
