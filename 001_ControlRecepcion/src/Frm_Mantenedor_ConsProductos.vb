''' <summary>
''' Turns user actions into public events and leaves all product handling to whatever object
''' subscribes to them. Buttons, grid double-clicks and the Enter key raise parameterless events or
''' evtEditCell with a column and row. Text changes in the search boxes raise evtFiltro with the
''' trimmed contents of tbxCodigo. Pressing Enter moves focus from the code box to the description
''' box and then to the grid. Enter inside the grid raises the same edit event as a double-click, so
''' subscribers handle both paths in one place.
''' </summary>
Public Class Frm_Mantenedor_ConsProductos
    Public Enum enumESTADO
        Ver = 1
        Nuevo = 2
        Modificar = 3
    End Enum

    Public Enum TECLA
        ''' <summary>
        ''' 13 is both the Enter key code that KeyDown reports and the carriage-return character
        ''' that KeyPress reports, so the same member serves both kinds of handler.
        ''' </summary>
        Enter = 13
    End Enum

    Private clsUtiles As New Cls_Utiles

    ''' <summary>
    ''' The column and row are passed as the grid reports them, so a subscriber must check the range
    ''' itself.
    ''' </summary>
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtEliminar()
    Public Event evtCerrar()
    Public Event evtLimpiar()
    Public Event evtImprimir()
    Public Event evtFiltro(ByVal Codigo As String)

    Private Sub btnGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent evtFiltro(tbxCodigo.Text.Trim)
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub dgrPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellDoubleClick
        ' Double-clicking a header cell gives a row or column index of -1, and that value reaches
        ' subscribers unchanged.
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        RaiseEvent evtCerrar()
    End Sub

    Private Sub tbxCodigo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCodigo.KeyDown
        Select Case e.KeyValue
            Case TECLA.Enter
                ' KeyDown fires before KeyPress, so this call runs before the focus change in the
                ' KeyPress handler below.
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxRut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCodigo.KeyPress
        Select Case e.KeyChar
            Case ChrW(TECLA.Enter)
                tbxDescripcion.Focus()
        End Select
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtLimpiar()

    End Sub

    Private Sub tbxCodigo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxCodigo.TextChanged
        ' The filter is raised on every keystroke, and also when the text is cleared, in which
        ' case it carries an empty string.
        RaiseEvent evtFiltro(tbxCodigo.Text.Trim)

    End Sub

    Private Sub tbxDescripcion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDescripcion.KeyDown
        Select Case e.KeyValue
            Case TECLA.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxDescripcion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxDescripcion.KeyPress
        Select Case e.KeyChar
            Case ChrW(TECLA.Enter)
                dgrPrincipal.Focus()
        End Select
    End Sub

    Private Sub tbxDescripcion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxDescripcion.TextChanged
        RaiseEvent evtFiltro(tbxCodigo.Text.Trim)
    End Sub

    Private Sub dgrPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgrPrincipal.KeyDown
        ' CurrentCell is Nothing when the grid has no rows, and this check stops CurrentRow.Index
        ' from being read in that case.
        If e.KeyValue = 13 AndAlso dgrPrincipal.CurrentCell IsNot Nothing Then
            RaiseEvent evtEditCell(dgrPrincipal.CurrentCell.ColumnIndex, dgrPrincipal.CurrentRow.Index)
        End If
    End Sub
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub dgrPrincipal_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellContentClick

    End Sub
End Class
