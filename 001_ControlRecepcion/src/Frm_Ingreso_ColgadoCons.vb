''' <summary>
''' Turns button clicks and keystrokes into public events and does no data work itself, so whatever
''' subscribes does the searching, printing, clearing and help lookup. In the program-number box, F4
''' asks for help, and Enter with non-blank text asks for a search and then moves focus through the
''' shared helper. Search can also be started from the filter button.
''' </summary>
Public Class Frm_Ingreso_ColgadoCons

#Region "variable locales"
    Private clsUtiles As New Cls_Utiles
#End Region

#Region "Enumeraciones"

    ''' <summary>
    ''' Enter is 13, the same value as Keys.Enter, so it can be compared directly with KeyValue.
    ''' </summary>
    Enum TECLA
        Enter = 13
    End Enum
#End Region


    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        RaiseEvent evtAyudaPrograma()
    End Sub

#Region "Eventos de Controles"

    Private Sub tbxNPrograma_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNPrograma.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtAyudaPrograma()
            Case TECLA.Enter
                ' Blank or whitespace-only text raises nothing and leaves focus where it is.
                If tbxNPrograma.Text.Trim() <> "" Then
                    RaiseEvent evtBuscar()
                    clsUtiles.tab(e)
                End If
        End Select
    End Sub

    Private Sub tbxNPrograma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNPrograma.KeyPress
        ' When the helper returns True, the key is marked handled and never reaches the box; other
        ' keys are passed to listeners.
        If (clsUtiles.SoloNumeros(e.KeyChar)) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

#End Region

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()

    End Sub

#Region "Eventos"

    Public Event evtNuevo()
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtBuscar()
    Public Event evtModificar()
    Public Event evtFiltro()
    Public Event evtTotalCantidad()
    Public Event evtEditar(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCargar()
    Public Event evtImprimir()
    Public Event evtAyudaPrograma()
    Public Event evtLimpiar()
#End Region

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtLimpiar()
    End Sub

    ''' <summary>
    ''' In the grid, Enter only moves focus and raises no event.
    ''' </summary>
    Private Sub dtgPrincipal_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub btnFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFiltrar.Click
        RaiseEvent evtBuscar()
    End Sub

End Class
