' A search form that turns its button clicks, grid double-clicks and filtered keystrokes into
' public events, so whatever subscribes to them does the querying, clearing, deleting and
' printing. The form itself only manages keyboard flow and which filter groups are enabled. Enter
' moves focus forward, either through clsUtiles.tab or by explicit Focus calls, and each check box
' enables or disables its group box. Keystrokes in the order-number and date fields go through
' clsUtiles.SoloNumeros first, and only keys it does not flag reach listeners through evtKeyPress.
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Public Class Frm_ConsOT

#Region "Declaraciones"
    ''' <summary>
    ''' One shared helper instance used by every key handler below, both for the keystroke test and
    ''' for moving focus on Enter.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles
#End Region

#Region "Enumeradores"
    ''' <summary>
    ''' Column positions in dtgPrincipal, numbered from zero: Id is 0, CodComp is 1, Descripcion is
    ''' 2 and Cantidad is 3.
    ''' </summary>
    Public Enum ColGrid As Integer
        Id
        CodComp
        Descripcion
        Cantidad
    End Enum

    ''' <summary>
    ''' 13 is both the Keys value that KeyDown reports for Enter and the character code that
    ''' KeyPress reports for it, so it fits both kinds of handler.
    ''' </summary>
    Public Enum TECLA
        Enter = 13
    End Enum
#End Region

#Region "Eventos Controles"

    ''' <summary>
    ''' Listeners get the raw indices from the grid. A double-click on a header cell reports row -1,
    ''' so a listener must check the range before indexing rows.
    ''' </summary>
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtBuscar()
    Public Event evtEliminar()
    Public Event evtFiltro()
    Public Event evtLimpiar()
    Public Event evtImprimir()

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub btnBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusqueda.Click
        RaiseEvent evtFiltro()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtLimpiar()
    End Sub

    ''' <summary>
    ''' If SoloNumeros returns True, the key is marked handled, so it never reaches the text box and
    ''' listeners are not told about it.
    ''' </summary>
    Private Sub tbxInicio_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If clsUtiles.SoloNumeros(e.KeyChar) = True Then
            e.Handled = True
            Return
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub

    Private Sub tbxFinal_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
            Return
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub tbxNOrdenHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNOrdenHasta.KeyDown
        Select Case e.KeyValue
            ' The literal 13 here is the same value as TECLA.Enter, which the other KeyDown
            ' handlers use.
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub


    ''' <summary>
    ''' Wired to tbxNOrdenHasta's KeyPress, so it applies the same filter as the other order-number
    ''' box.
    ''' </summary>
    Private Sub tbxRutHasta_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNOrdenHasta.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
            Return
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub dtpFemisionHasta_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpFemisionHasta.KeyPress
        ' Enter jumps straight to chkTipoServicio and returns before the filter, so Enter is never
        ' forwarded through evtKeyPress from this control.
        If e.KeyChar = Chr(13) Then chkTipoServicio.Focus() : Return
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
            Return
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub

    Private Sub dtgPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtgPrincipal.KeyPress
        ' Enter inside the grid starts a fixed focus chain: grid, then btnLimpiar, then
        ' btnBusqueda, then btnCancelar. A key press on a focused button does not click it, so
        ' walking the chain triggers no action.
        If (e.KeyChar = ChrW(13)) Then
            btnLimpiar.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub btnLimpiar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles btnLimpiar.KeyPress
        If (e.KeyChar = ChrW(13)) Then
            btnBusqueda.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub btnBusqueda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles btnBusqueda.KeyPress
        If (e.KeyChar = ChrW(13)) Then
            btnCancelar.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub chkRangoOT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoOT.CheckedChanged
        ' Disabling the group box also disables the controls inside it, so the range boxes can
        ' only be edited while the check box is ticked.
        grpRangosDeOT.Enabled = chkRangoOT.Checked
    End Sub

    Private Sub chkRangoFecha_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoFecha.CheckedChanged
        grpFecha.Enabled = chkRangoFecha.Checked
    End Sub

    Private Sub chkTipoServicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTipoServicio.CheckedChanged
        grpTipoServ.Enabled = chkTipoServicio.Checked
    End Sub

    Private Sub chkRangoOT_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoOT.KeyDown
        Select Case e.KeyValue
            ' The chain of check boxes, range boxes and ddlEstado all hand Enter to clsUtiles.tab
            ' in the same way, receiving the KeyEventArgs.
            Case TECLA.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub chkRangoFecha_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoFecha.KeyDown
        Select Case e.KeyValue
            Case TECLA.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub chkTipoServicio_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkTipoServicio.KeyDown
        Select Case e.KeyValue
            Case TECLA.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxNOrdenDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNOrdenDesde.KeyDown
        Select Case e.KeyValue
            Case TECLA.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtpFemisionDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFemisionDesde.KeyDown
        Select Case e.KeyValue
            Case TECLA.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlEstado_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlEstado.KeyDown
        Select Case e.KeyValue
            Case TECLA.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxNOrdenDesde_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNOrdenDesde.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
            Return
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub
#End Region

End Class
