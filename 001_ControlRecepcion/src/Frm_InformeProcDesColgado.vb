''' <summary>
''' Acts as a view for a report screen that holds no data logic and turns clicks and key presses
''' into public events. A listener must handle those events to search, filter, clear, print or edit.
''' Checkboxes switch the client range and date filters on by enabling their group boxes. Each F4
''' key or range button raises a search-help event whose integer tells the listener which field to
''' fill, and Enter in most inputs is passed to the shared utility helper.
''' </summary>
Public Class Frm_InformeProcDesColgado

#Region "Enumerados"
    ''' <summary>
    ''' Zero-based column positions for dtgPrincipal, the same kind of index that evtEditCell
    ''' reports.
    ''' </summary>
    Public Enum ColGrid
        Id = 0
        CodComp = 1
        Descripcion = 2
        Cantidad = 3
    End Enum

#End Region

#Region "Variables"
    ''' <summary>
    ''' One helper instance, shared by every Enter handler and by the RUT character filter below.
    ''' </summary>
    Private clsUtiles As New Cls_Utiles
#End Region

#Region "Propiedades"
#End Region

#Region "Constructores"
  
#End Region

#Region "Metodos"
#End Region

#Region "Eventos Vista"

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub


    ''' <summary>
    ''' F4 asks for client search help for the lower bound with code 1, while the upper box sends 2.
    ''' The listener tells the two fields apart by that number alone.
    ''' </summary>
    Private Sub tbxRutDesde_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tbxRutDesde.KeyDown

        Select Case e.KeyData

            Case Keys.F4
                RaiseEvent evtAyudaBusquedaCliente(1)

            Case Keys.Return

                clsUtiles.tab(e)


        End Select


    End Sub

    ''' <summary>
    ''' When ValoresRut returns True, the character is marked handled and never reaches the box. Any
    ''' other character is forwarded through evtKeyPress for the listener to inspect.
    ''' </summary>
    Private Sub tbxRutDesde_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRutDesde.KeyPress

        If clsUtiles.ValoresRut(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub

    Private Sub btnBusqueda_Click(sender As System.Object, e As System.EventArgs) Handles btnBusqueda.Click
        RaiseEvent evtFiltro()
    End Sub

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtLimpiar()
    End Sub


    ''' <summary>
    ''' Follows the same F4 and Enter pattern as the RUT boxes, but raises guide search help with
    ''' code 1.
    ''' </summary>
    Private Sub tbxInicio_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)

        Select Case e.KeyData

            Case Keys.F4
                RaiseEvent evtAyudaBusquedaGuia(1)

            Case Keys.Return
                clsUtiles.tab(e)


        End Select

    End Sub


    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs)
        RaiseEvent evtEliminar()
    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        ' Passes the raw indices on. A double-click on a column header gives a row of -1, so the
        ' listener must check the row before using it as a row index.
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)

    End Sub

    Private Sub tbxRutHasta_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tbxRutHasta.KeyDown
        Select Case e.KeyData

            Case Keys.F4
                RaiseEvent evtAyudaBusquedaCliente(2)


            Case Keys.Return

                clsUtiles.tab(e)


        End Select

    End Sub
#End Region

#Region "Eventos del control"

    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)

    Public Event evtNuevo()

    Public Event evtCancelar()

    Public Event evtKeyPress(ByVal chr As Char)

    Public Event evtBuscar()

    Public Event evtEliminar()

    Public Event evtFiltro()

    Public Event evtLimpiar()

    Public Event evtImprimir()

    Public Event evtAyudaBusquedaCliente(ByVal intBusqueda As Integer)

    Public Event evtAyudaBusquedaGuia(ByVal intBusqueda As Integer)


#End Region

    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub dtpFemisionHasta_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dtpFIngresoHasta.KeyDown
        ' Compares KeyValue rather than KeyData, so Shift+Enter or Ctrl+Enter still matches here.
        ' The text boxes select on e.KeyData, where a modifier makes the key fail to match
        ' Keys.Return.
        Dim codigo As Integer = e.KeyValue
        Select Case codigo
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtpIngresoDesde_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dtpIngresoDesde.KeyDown
        Dim codigo As Integer = e.KeyValue
        Select Case codigo
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtgPrincipal_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Dim codigo As Integer = e.KeyValue
        Select Case codigo
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub ddlReporte_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        ' Replacing the typed character with Chr(0) discards it, so typing cannot change the
        ' dropdown's text.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub chkRangoCliente_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkRangoCliente.CheckedChanged
        ' The group follows the checkbox, so its RUT inputs stay inactive while the client range
        ' filter is off.
        grpRut.Enabled = chkRangoCliente.Checked

    End Sub

    Private Sub chkFechaEmision_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkFechaEmision.CheckedChanged
        ' Same rule for the date range: its pickers are usable only while the checkbox is ticked.
        grpFecha.Enabled = chkFechaEmision.Checked
    End Sub

    Private Sub chkRangoCliente_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles chkRangoCliente.KeyDown
        Dim codigo As Integer = e.KeyValue
        Select Case codigo
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub chkFechaEmision_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles chkFechaEmision.KeyDown
        Dim codigo As Integer = e.KeyValue
        Select Case codigo
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub btnRangoClienteDesde_Click(sender As System.Object, e As System.EventArgs) Handles btnRangoClienteDesde.Click
        ' Uses the same code 1 as F4 in the lower RUT box, so the listener fills the same field
        ' either way.
        RaiseEvent evtAyudaBusquedaCliente(1)

    End Sub

    Private Sub btnRangoClienteHasta_Click(sender As System.Object, e As System.EventArgs) Handles btnRangoClienteHasta.Click
        RaiseEvent evtAyudaBusquedaCliente(2)

    End Sub

    ''' <summary>
    ''' Guide range buttons send codes 3 and 4, apart from the 1 sent by the guide key handler.
    ''' </summary>
    Private Sub btnRangoGuiaDesde_Click(sender As System.Object, e As System.EventArgs)
        RaiseEvent evtAyudaBusquedaGuia(3)
    End Sub

    Private Sub btnRangoGuiaHasta_Click(sender As System.Object, e As System.EventArgs)
        RaiseEvent evtAyudaBusquedaGuia(4)

    End Sub
End Class
