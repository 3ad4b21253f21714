''' <summary>
''' Window whose code holds no data logic: its control handlers only move focus or raise the public
''' events below, and whichever object subscribes does the searching, loading, saving, printing and
''' deleting. Pressing Enter walks the user through turno, program number, viga, product and
''' quantity, raising evtBuscar after the program number and evtGrabar after the quantity. Picking a
''' product realigns three parallel combo boxes before evtCargar fires. The Saltar flag is shared
''' between ProcessCmdKey and the grid's CellLeave handler so that an Enter-driven row change
''' becomes a move to the next cell.
''' </summary>
Public Class Frm_Corregir_Colgado

#Region "Eventos"
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtBuscar()
    Public Event evtModificar()
    Public Event evtFiltro()
    Public Event evtCodProducto(ByVal col As Integer, ByVal row As Integer)
    Public Event evtTotalCantidad()
    Public Event evtBuscarProductos()
    Public Event evtEditar(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCargar()
    Public Event evtImprimir()
    Public Event evtEliminar()
    Public Event evtAyudaPrograma()
    Public Event evtLimpiar()
    Public Event evtViga()
#End Region

#Region "Variables"
    Private clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Set only by ProcessCmdKey when Enter is pressed, and cleared on every other command key and
    ''' after each grid CellLeave, so it marks a cell exit caused by Enter.
    ''' </summary>
    Private Saltar As Boolean
#End Region

#Region "Eventos Combobox"

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        ' The grabar button raises evtLimpiar; evtGrabar is raised only by Enter in tbxCantidad.
        RaiseEvent evtLimpiar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        ' Same event that F4 raises in tbxNPrograma.
        RaiseEvent evtAyudaPrograma()
    End Sub

    Private Sub ddlProducto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlProducto.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then

            tbxCantidad.Focus()

        End If
    End Sub

    Private Sub tbxNPrograma_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNPrograma.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                'F4                  
                RaiseEvent evtAyudaPrograma()
        End Select
    End Sub

    Private Sub tbxNPrograma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNPrograma.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' evtBuscar is raised before focus moves, so listeners read the program number while
            ' the box is still active, and ddlViga gets focus afterwards.
            RaiseEvent evtBuscar()

            ddlViga.Focus()
        Else
            ' When SoloNumeros returns True the keystroke is discarded through Handled; only
            ' characters it lets through reach listeners as evtKeyPress.
            If clsUtiles.SoloNumeros(e.KeyChar) Then
                e.Handled = True
            Else
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub ddlProducto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlProducto.SelectedIndexChanged
        ' The three combos are index-aligned with ddlProducto, so they must hold their items in
        ' the same order and at least as many; an index past a list's count throws, and -1 clears
        ' them all.
        ddlGuia.SelectedIndex = ddlProducto.SelectedIndex
        ddlCodProducto.SelectedIndex = ddlProducto.SelectedIndex
        ddlNomProducto.SelectedIndex = ddlProducto.SelectedIndex

        ' Raised after syncing so listeners see matching guía, code and name selections.
        RaiseEvent evtCargar()

    End Sub

    Private Sub ddlViga_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlViga.KeyPress

        If e.KeyChar = Chr(Keys.Enter) Then
            ddlProducto.Focus()
        End If
    End Sub

    Private Sub tbxCantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles tbxCantidad.KeyPress

        If e.KeyChar = Chr(Keys.Enter) Then
            RaiseEvent evtGrabar()

        Else
            If clsUtiles.SoloNumeros(e.KeyChar) Then
                e.Handled = True
            Else
                RaiseEvent evtKeyPress(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub tmiEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        RaiseEvent evtEliminar()

    End Sub

    Private Sub dtgPrincipal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellDoubleClick
        RaiseEvent evtEditar(e.ColumnIndex, e.RowIndex)
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        RaiseEvent evtImprimir()

    End Sub

    Private Sub ComunaIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComunaIns.Click

        ' Builds a Cls_Mantenedor_Viga with this form passed in before evtViga is raised.
        Dim ObjInsViga As New Cls_Mantenedor_Viga(Me)
        RaiseEvent evtViga()

    End Sub
#End Region

#Region "No Usado"

    Private Sub tbxTurno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select

    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Reset on every command key so only an Enter immediately before a cell exit leaves Saltar
        ' set.
        Saltar = False
        Select Case keyData
            ' Escape returns the Function's default False without calling the base class, so base
            ' command-key handling is skipped for it.
            Case Keys.Escape

            Case Keys.Enter

                ' Enter also returns False, leaving the key to normal handling, such as the grid
                ' moving down a row, while flagging the coming CellLeave.
                Saltar = True

            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function

    Private Sub dtgPrincipal_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellLeave
        If Saltar Then
            ' Example: editing row 3, column 2 and pressing Enter moves the grid to row 4; Up
            ' returns to row 3 and Tab advances to column 3, so Enter acts like Tab along the row.
            SendKeys.Send("{UP}")
            SendKeys.Send("{TAB}")
        End If
        ' Cleared so a later cell exit by mouse or arrow key does not repeat the jump.
        Saltar = False
    End Sub

    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter
                clsUtiles.tab(e)

        End Select
    End Sub

    Private Sub dtgPrincipal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtgPrincipal.KeyPress

        Dim key As String
        key = e.KeyChar.ToString()

        Select Case key

            Case Chr(Keys.Enter)
                ' Same Up-then-Tab sequence as CellLeave, sent when the grid receives Enter as a
                ' character.
                SendKeys.Send("{UP}")
                SendKeys.Send("{TAB}")

        End Select

    End Sub

    Private Sub tlmEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlmEliminar.Click

        RaiseEvent evtEliminar()

    End Sub

    Private Sub ddlTurno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ddlTurno.KeyPress

        If e.KeyChar = Chr(Keys.Enter) Then
            ' Start of the Enter chain that continues through tbxNPrograma, ddlViga, ddlProducto
            ' and tbxCantidad.
            tbxNPrograma.Focus()
        End If

    End Sub

#End Region

End Class
