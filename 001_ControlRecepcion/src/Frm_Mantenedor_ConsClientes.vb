''' <summary>
''' Acts as a passive view for a client lookup screen: it holds no data and turns each button click,
''' grid action and key press into one of its public events for a listener to handle. Filtering
''' fires from the search button, from every edit of the name or rut boxes and from the blocked
''' checkbox, each time with both boxes' trimmed text. Enter in most inputs is passed to
''' clsUtiles.tab, while Enter in the grid opens the current cell for editing. The two seller-range
''' boxes and their buttons raise the seller help event with 1 for the start and 2 for the end,
''' matching the Busqueda values.
''' </summary>
Public Class Frm_Mantenedor_ConsClientes
    ''' <summary>
    ''' Shared helper that receives the KeyEventArgs from the Enter handlers of the text boxes and
    ''' check boxes.
    ''' </summary>
    Dim clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Its values equal the literals 1 and 2 that the Desde and Hasta controls pass to
    ''' evtAyudaVendedor.
    ''' </summary>
    Public Enum Busqueda
        VendedorInicio = 1
        VendedorHasta = 2
    End Enum
    Public Enum enumESTADO
        Ver = 1
        Nuevo = 2
        Modificar = 3
    End Enum
    Public Enum TECLA
        ''' <summary>
        ''' Compared with KeyEventArgs.KeyValue, where the Enter key reports 13, so Case TECLA.Enter
        ''' matches it.
        ''' </summary>
        Enter = 13
    End Enum
#Region "Eventos formulario Principal"


    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtEliminar()
    Public Event evtLimpiar()
    ''' <summary>
    ''' Raised with the trimmed name first and the trimmed rut second, so a box holding only spaces
    ''' arrives as an empty string.
    ''' </summary>
    Public Event evtFiltro(ByVal Nombre As String, ByVal rut As String)
    Public Event evtCancelar()
    Public Event evtImprimir()
    ''' <summary>
    ''' Receives 1 from the Desde box and button and 2 from the Hasta box and button.
    ''' </summary>
    Public Event evtAyudaVendedor(ByVal busqueda As Integer)
#End Region
#Region "Eventos formulario Ayuda"
#End Region
#Region "Eventos Click"

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        RaiseEvent evtFiltro(tbxNombre.Text.Trim, tbxRut.Text.Trim)
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub dgrPrincipal_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellDoubleClick

        ' A double-click on a header passes -1 for the row or column, and the value reaches the
        ' listener unchanged.
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        RaiseEvent evtCancelar()
    End Sub

#End Region
#Region "Eventos Login"
#End Region
#Region "Otros Eventos"
#End Region

    Private Sub tbxNombre_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown
        Dim c As Integer = e.KeyValue
        Select Case c
            Case TECLA.Enter

                clsUtiles.tab(e)


        End Select
    End Sub

    Private Sub tbxNombre_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNombre.KeyPress
        ' WinForms raises KeyDown before KeyPress, so if the Enter press still arrives here, the
        ' grid takes focus after clsUtiles.tab has run.
        If e.KeyChar = ChrW(Keys.Enter) Then
            dgrPrincipal.Focus()
        End If
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        RaiseEvent evtLimpiar()
    End Sub

    Private Sub tbxRut_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRut.KeyDown
        Dim c As Integer = e.KeyValue
        Select Case c
            Case TECLA.Enter

                clsUtiles.tab(e)


        End Select
    End Sub

    Private Sub tbxRut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxRut.TextChanged
        ' Fires on every keystroke, so the listener re-filters as the rut is typed, not only when
        ' the search button is pressed.
        RaiseEvent evtFiltro(tbxNombre.Text.Trim, tbxRut.Text.Trim)
    End Sub

    Private Sub tbxNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxNombre.TextChanged
        RaiseEvent evtFiltro(tbxNombre.Text.Trim, tbxRut.Text.Trim)
    End Sub

    Private Sub chkBloqueado_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBloqueado.CheckStateChanged
        ' The checkbox state is not an argument; only the current name and rut text are sent, and
        ' the listener re-filters each time the box changes.
        RaiseEvent evtFiltro(tbxNombre.Text.Trim, tbxRut.Text.Trim)
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub chkRangoCodVendedor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoCodVendedor.CheckedChanged
        ' Disabling the group box also disables the Desde and Hasta controls inside it; focus
        ' moves only when it is checked, since a disabled box cannot take focus.
        grpCodVendedor.Enabled = chkRangoCodVendedor.Checked
        If chkRangoCodVendedor.Checked Then
            tbxDesde.Focus()
        End If

    End Sub

    Private Sub btnBuscardorDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscardorDesde.Click
        RaiseEvent evtAyudaVendedor(1)
    End Sub

    Private Sub btnBuscardorHasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscardorHasta.Click
        RaiseEvent evtAyudaVendedor(2)
    End Sub

    Private Sub tbxDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDesde.KeyDown
        Dim c As Integer = e.KeyValue
        Select Case c
            ' Key value 115 opens the same seller help as btnBuscardorDesde, with code 1.
            Case 115
                RaiseEvent evtAyudaVendedor(1)
            Case TECLA.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    Private Sub tbxHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxHasta.KeyDown
        Dim c As Integer = e.KeyValue
        Select Case c
            ' Key value 115 opens the same seller help as btnBuscardorHasta, with code 2.
            Case 115
                RaiseEvent evtAyudaVendedor(2)
            Case TECLA.Enter

                clsUtiles.tab(e)

        End Select
    End Sub

    Private Sub dgrPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgrPrincipal.KeyDown
        Dim c As Integer = e.KeyValue
        Select Case c
            Case TECLA.Enter
                ' CurrentCell is Nothing when the grid has no rows or no selection, so the check
                ' prevents a null reference on Enter.
                If dgrPrincipal.CurrentCell IsNot Nothing Then
                    RaiseEvent evtEditCell(dgrPrincipal.CurrentCell.ColumnIndex, dgrPrincipal.CurrentCell.RowIndex)
                End If

        End Select
    End Sub

    Private Sub chkBloqueado_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkBloqueado.KeyDown
        Dim c As Integer = e.KeyValue
        Select Case c
            Case TECLA.Enter

                clsUtiles.tab(e)


        End Select
    End Sub

    Private Sub chkRangoCodVendedor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoCodVendedor.KeyDown
        Dim c As Integer = e.KeyValue
        Select Case c
            Case TECLA.Enter

                clsUtiles.tab(e)


        End Select
    End Sub

    Private Sub tbxDesde_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxDesde.TextChanged


    End Sub

    Private Sub tbxHasta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxHasta.TextChanged


    End Sub
End Class
