''' <summary>
''' Screen that turns the auxiliary processes of one date into guides, one program per line.
''' The form only raises events; Cls_Ingreso_ProcGuiaDet loads the grid and saves.
''' </summary>
Public Class Frm_Ingreso_ProcGuiaDet

    Public Event evtImprimir()
    Public Event evtGrabar()
    Public Event evtCargarGrilla()

    Private clsUtiles As New Cls_Utiles

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    ''' <summary>
    ''' The grid is loaded once the screen is up, after the controller has added its columns.
    ''' </summary>
    Private Sub Frm_Ingreso_ProcGuiaDet_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        RaiseEvent evtCargarGrilla()
    End Sub

    ''' <summary>
    ''' Choosing another date reloads the grid. The controller sets today's date before the form
    ''' is shown, and that change is not a reload.
    ''' </summary>
    Private Sub dtpFechaPrograma_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFechaPrograma.ValueChanged
        If Me.Visible Then
            RaiseEvent evtCargarGrilla()
        End If
    End Sub

    Private Sub dtpFechaPrograma_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dtpFechaPrograma.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

End Class
