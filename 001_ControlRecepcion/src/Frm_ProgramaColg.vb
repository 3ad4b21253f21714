Public Class Frm_ProgramaColg

    Private clsUtiles As Cls_Utiles = New Cls_Utiles

    Public Enum TECLA
        Enter = 13
    End Enum

    Public Enum ColGrid
        Id = 0
        CodComp = 1
        Descripcion = 2
        Cantidad = 3
    End Enum

    ''' <summary>
    ''' Raised as a plain Integer through evtAyudaBusqueda. F4 and the "..." buttons send the same
    ''' value for the same field, so the handler must map 1 to the start box and 2 to the end box.
    ''' </summary>
    Public Enum Busqueda
        RangoGuiaInicio = 1
        RangoGuiaHasta = 2
    End Enum

#Region " Eventos "
    Public Event evtErrorDatosEntrada(ByVal col As Integer, ByVal row As Integer)
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtImprimir()
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtBuscar()
    Public Event evtEliminar()
    Public Event evtFiltro()
    Public Event evtLimpiar()
    Public Event evtAyudaBusqueda(ByVal intBusqueda As Integer)
#End Region

    Private Sub tbxInicio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxInicio.KeyDown
        ' 115 is the key value of F4. On Enter this and KeyPress both run.
        Select Case e.KeyValue
            Case 115 ' F4 Ayuda de busqueda
                RaiseEvent evtAyudaBusqueda(Busqueda.RangoGuiaInicio)
            Case 13 ' Enter
                clsUtiles.tab(e)
        End Select

    End Sub

    Private Sub tbxInicio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxInicio.KeyPress
        ' When SoloNumeros returns True the keystroke is discarded, so it reaches neither the
        ' textbox nor evtKeyPress.
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxFinal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFinal.KeyDown

        Select Case e.KeyValue
            Case 115 ' F4 Ayuda de busqueda
                RaiseEvent evtAyudaBusqueda(Busqueda.RangoGuiaHasta)

            Case 13 ' Enter
                clsUtiles.tab(e)

        End Select

    End Sub

    Private Sub tbxFinal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxFinal.KeyPress

        ' Enter is tested before SoloNumeros so it always moves focus to chkFechaEmision and never
        ' reaches the filter or evtKeyPress.
        If e.KeyChar = ChrW(Keys.Enter) Then
            chkFechaEmision.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        ' Double-clicking a header cell also raises this, with a row index of -1, so handlers must
        ' check for negative indexes before reading the grid.
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    'Limpiar todos los controles del formulario
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar1.Click
        RaiseEvent evtLimpiar()
    End Sub

    'Buscar Datos Segun parametros
    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        RaiseEvent evtFiltro()
    End Sub

    'LLamado del evento imprimir
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    'LLamada al evento cancelar el proceso
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        ' btnCancelar has DialogResult set to Cancel, so when the form is shown modally it closes
        ' after this event returns, whatever the handler does.
        RaiseEvent evtCancelar()
    End Sub

    'Habilita la opciona la cual elegir los rengos del programa a buscal 
    Private Sub chkRangoGuia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangoGuia.CheckedChanged
        grpRangosGuias.Enabled = chkRangoGuia.Checked
    End Sub

    'Habilita las seleccion de rango de fechas para la busqueda de los proceso 
    Private Sub chkFechaEmision_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFechaEmision.CheckedChanged
        grpFecha.Enabled = chkFechaEmision.Checked
    End Sub

    'Salto del enter para el check rango de guia
    Private Sub chkRangoGuia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkRangoGuia.KeyDown

        Select Case e.KeyValue
            Case 13 ' Enter
                clsUtiles.tab(e)

        End Select

    End Sub

   'Salt de enter para el check fecha emision 
    Private Sub chkFechaEmision_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkFechaEmision.KeyDown

        Select Case e.KeyValue
            Case 13 ' Enter
                clsUtiles.tab(e)
        End Select

    End Sub

    'llamada al evento buscar la guia inicial
    Private Sub btnGuiaBuscarInicio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGuiaBuscarInicio.Click
        RaiseEvent evtAyudaBusqueda(Busqueda.RangoGuiaInicio)
    End Sub

    'llamada al evento buscar la guia final 
    Private Sub btnBuscarRangoGuiaFinal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscarRangoGuiaFinal.Click
        RaiseEvent evtAyudaBusqueda(Busqueda.RangoGuiaHasta)
    End Sub

    'Salto de enter para el grid 
    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select e.KeyValue
            ' TECLA.Enter and the literal 13 used in the other handlers are the same value.
            Case TECLA.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub Frm_ProgramaColg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keys typed in a date box reach its inner text box (its first control), not the box itself.
        AddHandler dtpFechaDesde.Controls(0).KeyDown, AddressOf dtpFechaDesde_KeyDown
        AddHandler dtpFechaHasta.Controls(0).KeyDown, AddressOf dtpFechaHasta_KeyDown
    End Sub

    'tamaño minimo del form 
    Private Sub Frm_ProgramaColg_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        ' ResizeEnd only fires after a user drag ends, so the form can be smaller while dragging
        ' or when resized from code. For example, a drag to 500 wide snaps back to 596.
        If Me.Width < 596 Then
            Me.Width = 596
        End If

        If Me.Height < 520 Then
            Me.Height = 520
        End If
    End Sub

    'salto de enter para la fecha inicial.
    Private Sub dtpFechaDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFechaDesde.KeyDown
        Select e.KeyValue
            Case TECLA.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    'salto de enter para la fecha final 
    Private Sub dtpFechaHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpFechaHasta.KeyDown
        Select e.KeyValue
            Case TECLA.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub dtpFechaDesde_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpFechaDesde.KeyPress

    End Sub

    Private Sub dtgPrincipal_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgPrincipal.CellContentClick

    End Sub
End Class
