''' <summary>
''' Windows Forms screen for editing region records that does no data work itself: each button,
''' text-box and grid handler only raises one of its public events, leaving a listening object to do
''' the saving, deleting and editing. The two save buttons both raise evtGrabar, and the delete
''' button and user row deletion both raise evtEliminar, so a listener cannot tell them apart. The
''' Enter key moves focus from txtId to tbxNombre to btnGrabar, and Enter in the grid returns to
''' txtId. The only state is one Cls_Utiles helper shared by the key handlers.
''' </summary>
Public Class Frm_Mantenedor_Region
    Dim clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Column and row come straight from DataGridView event args, so a double-click on a column
    ''' header arrives with row -1 and listeners must check it.
    ''' </summary>
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtVariedad()
    Public Event evtEliminar()
    Public Event evtReporte()


    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub tbxNombre_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNombre.KeyDown
        Select Case e.KeyValue
            ' KeyValue 13 is Enter; the keystroke is handed to the shared helper's tab routine.
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxNombreHuerto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNombre.KeyPress
        ' Only the character is passed on, so a listener of evtKeyPress cannot cancel the
        ' keystroke.
        If e.KeyChar = ChrW(13) Then
            btnGrabar.Focus()
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub dgrPrincipal_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellEndEdit
        ' CellEndEdit fires after the edit ends, so the grid already holds the new cell value when
        ' listeners read it.
        RaiseEvent evtUPD(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub dgrPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrPrincipal.CellDoubleClick
        RaiseEvent evtEditCell(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgrPrincipal.CellBeginEdit
        RaiseEvent evtInicioEdicion(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub dgrPrincipal_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgrPrincipal.UserDeletedRow
        ' UserDeletedRow fires after the grid has removed the row, so the listener sees the grid
        ' without it.
        RaiseEvent evtEliminar()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        RaiseEvent evtEliminar()
    End Sub

    Private Sub txtId_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtId.KeyDown
        Select Case e.KeyValue
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub txtId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId.KeyPress
        If e.KeyChar = ChrW(13) Then
            tbxNombre.Focus()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        RaiseEvent evtReporte()
    End Sub

    Private Sub dgrPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgrPrincipal.KeyPress
        ' Enter in the grid sends focus back to txtId, so the Enter key cycles txtId, tbxNombre,
        ' btnGrabar, grid and back to txtId.
        If e.KeyChar = ChrW(13) Then
            txtId.Focus()

        End If
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub Frm_Mantenedor_Region_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtId.TextChanged

    End Sub

    Private Sub tbxNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxNombre.TextChanged

    End Sub
End Class
