' A report filter form that collects a client range, a guide-number range and a date range, and
' leaves every search, clear, print and lookup action to whoever handles its events. Buttons, key
' handlers and grid double-clicks raise the matching event and carry only small integer codes, so
' the form itself holds no filter logic. Each range check box enables its group box, and Enter
' moves focus through the fields in a set order. When a group is disabled, that order skips it.
Option Explicit On
Public Class Frm_InformeGenerarProc

#Region " Variables "
    ''' <summary>
    ''' One helper instance shared by every key handler for the Enter handling, through tab, and for
    ''' the per-character RUT and numeric checks.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles
#End Region

#Region " Eventos "
    ''' <summary>
    ''' Carries the DataGridView column and row of the double-clicked cell. A double-click on the
    ''' column header gives a row of -1, so a handler must check for it before indexing rows.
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

    ''' <summary>
    ''' intBusqueda tells the handler which client field the lookup is for: 1 comes from the "desde"
    ''' box or its button, 2 from the "hasta" box or its button.
    ''' </summary>
    Public Event evtAyudaBusquedaCliente(ByVal intBusqueda As Integer)
    ''' <summary>
    ''' intBusqueda is 1 or 2 when F4 is pressed in the start or end guide box, and 3 or 4 when the
    ''' matching button is clicked, so a handler can tell the field and also how the lookup was
    ''' started.
    ''' </summary>
    Public Event evtAyudaBusquedaGuia(ByVal intBusqueda As Integer)

#End Region

#Region " Enumeraciones "
    ''' <summary>
    ''' Values are implicit, starting at 0 (Id = 0 through Cantidad = 3), so they line up with grid
    ''' column indexes only while the grid columns stay in this order.
    ''' </summary>
    Public Enum ColGrid
        Id
        CodComp
        Descripcion
        Cantidad
    End Enum


#End Region

#Region "Metodos"

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    ''' <summary>
    ''' KeyData includes modifier keys, so Shift+F4 or Ctrl+Enter match neither case and are ignored
    ''' here.
    ''' </summary>
    Private Sub tbxRutDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRutDesde.KeyDown
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaCliente(1)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxRutDesde_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRutDesde.KeyPress

        ' When ValoresRut returns True, the character is marked handled and never reaches the text
        ' box. Every other character is passed on to listeners through evtKeyPress.
        If clsUtiles.ValoresRut(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub

    Private Sub btnBusqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBusqueda.Click
        RaiseEvent evtFiltro()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtLimpiar()
    End Sub

    Private Sub tbxInicio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxInicio.KeyDown
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaGuia(1)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select

    End Sub

    Private Sub tbxInicio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxInicio.KeyPress

        ' Enter sends focus straight to the end guide box, before the character check runs.
        If e.KeyChar = Chr(13) Then
            tbxFinal.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else

            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub

    Private Sub tbxFinal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFinal.KeyDown
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaGuia(2)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select

    End Sub

    Private Sub tbxFinal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxFinal.KeyPress

        ' After the guide range, Enter moves on to the date check box.
        If e.KeyChar = Chr(13) Then
            chkFechaEmision.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtEliminar()
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub tbxRutHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRutHasta.KeyDown
        Select Case e.KeyData
            Case Keys.F4
                RaiseEvent evtAyudaBusquedaCliente(2)
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxRutHasta_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRutHasta.KeyPress

        ' Enter after the last RUT field jumps to the guide range check box, which keeps the focus
        ' order running top to bottom.
        If e.KeyChar = Chr(13) Then
            chkRangoGuia.Focus()
        ElseIf clsUtiles.ValoresRut(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    ''' <summary>
    ''' KeyValue is the key code without modifiers, so unlike the text boxes above, Shift+Enter also
    ''' triggers tab here.
    ''' </summary>
    Private Sub dtpFemisionHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFIngresoHasta.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtpIngresoDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpIngresoDesde.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' Enter on the first date picker moves focus directly to the second one.
    ''' </summary>
    Private Sub dtpFemisionDesde_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpIngresoDesde.KeyPress
        If e.KeyChar = Chr(13) Then
            dtpFIngresoHasta.Focus()
        End If
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlReporte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.KeyChar = String.Empty
    End Sub

    Private Sub chkRangoCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoCliente.CheckedChanged
        ' Disabling the group box also disables every control inside it, which is what the Enter
        ' focus logic below relies on.
        grpRut.Enabled = chkRangoCliente.Checked
    End Sub

    Private Sub chkRangoGuia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoGuia.CheckedChanged
        grpRangosGuias.Enabled = chkRangoGuia.Checked
    End Sub

    Private Sub chkFechaEmision_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFechaEmision.CheckedChanged
        grpFecha.Enabled = chkFechaEmision.Checked
    End Sub

    Private Sub chkRangoGuia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoGuia.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub chkRangoGuia_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkRangoGuia.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Controls inside a disabled group cannot take focus, so when the guide range is off,
            ' Enter skips ahead to the date check box.
            If grpRangosGuias.Enabled Then
                tbxInicio.Focus()
            Else
                chkFechaEmision.Focus()
            End If
        End If
    End Sub

    Private Sub chkRangoCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoCliente.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub chkFechaEmision_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkFechaEmision.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub


    ''' <summary>
    ''' Raises the same codes as F4 in the RUT boxes (1 here, 2 for "hasta"), so a handler cannot
    ''' tell a click from a key press.
    ''' </summary>
    Private Sub btnRangoClienteDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoClienteDesde.Click
        RaiseEvent evtAyudaBusquedaCliente(1)
    End Sub

    Private Sub btnRangoClienteHasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoClienteHasta.Click
        RaiseEvent evtAyudaBusquedaCliente(2)
    End Sub

    ''' <summary>
    ''' Unlike the client buttons, the guide buttons use codes 3 and 4 instead of the F4 codes 1 and
    ''' 2. A handler must accept all four values.
    ''' </summary>
    Private Sub btnRangoGuiaDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoGuiaDesde.Click
        RaiseEvent evtAyudaBusquedaGuia(3)
    End Sub

    ''' <summary>
    ''' Code 4 pairs with the end guide box, just as 3 pairs with the start box.
    ''' </summary>
    Private Sub btnRangoGuiaHasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRangoGuiaHasta.Click
        RaiseEvent evtAyudaBusquedaGuia(4)
    End Sub

#End Region


End Class
