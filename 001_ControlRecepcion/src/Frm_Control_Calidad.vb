''' <summary>
''' Windows form where a user records quality-control, reprocess and waste quantities for each
''' product row of a program, and hands all data work to whoever handles its public events. Buttons,
''' F4, Enter and grid clicks only raise events (search, help lookups, save, print, recompute total,
''' edit waste reason); the form itself loads and stores nothing. ProcessCmdKey, CellValueChanged
''' and CellLeave share the Saltar flag so that Enter walks along a row from quality control to
''' reprocess, waste and total. A KeyPress handler on the grid's editing TextBox keeps the three
''' quantity columns numeric.
''' </summary>
Public Class Frm_Control_Calidad

    ''' <summary>
    ''' Positions of the grid columns. The code compares these values with ColumnIndex, so they must
    ''' follow the grid's actual column order.
    ''' </summary>
    Enum ColGrid

        Ayuda = 0
        Id = 1
        NRO_PROGRAMA = 2
        Cliente = 3
        COD_COMP = 4
        DESCRIPCION = 5
        CANTIDAD = 6
        CantCol = 7
        CantDescol = 8
        Kilo = 9
        Control_Calidad = 10
        Reproceso = 11
        Merma = 12
        Total_Control = 13
        ESTADO_GUIA = 14
        Id_producto = 15
        MotivoMerma = 16
        Id_Guia = 17
        Marca = 18
    End Enum


    Private clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Set by ProcessCmdKey when plain Enter is pressed, and cleared by CellValueChanged or
    ''' CellLeave once that Enter has been used for navigation.
    ''' </summary>
    Private Saltar As Boolean

#Region "Declaracion de eventos Principales"

    Public Event evtErrorDatosEntrada(ByVal col As Integer, ByVal row As Integer)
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
    Public Event evtBuscarProductos()
    Public Event evtEditar(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCargarGrilla()
    Public Event evtTotalCantidad(ByVal intCol As Integer, ByVal intFila As Integer)
    Public Event evtImprimir()

    Public Event evtAyudaPrograma()
    ''' <summary>
    ''' Filled by CellClick from the Id, Id_Guia and Id_producto cells of the clicked row.
    ''' </summary>
    Public Event evtAyudaViga(ByVal intId_programa As Integer, ByVal intId_Guia As Integer, ByVal intId_producto As Integer)

#End Region

#Region "Eventos Botones"

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        RaiseEvent evtAyudaPrograma()
    End Sub

#End Region

#Region "Eventos tbxNPrograma"

    Private Sub tbxNPrograma_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxNPrograma.KeyDown

        Select Case e.KeyValue

            Case Keys.F4
                RaiseEvent evtAyudaPrograma()

        End Select

    End Sub

    Private Sub tbxNPrograma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxNPrograma.KeyPress

        ' Enter runs the search. A True result from SoloNumeros discards the key, and every other
        ' key is passed on through evtKeyPress.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            RaiseEvent evtBuscar()
        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If

    End Sub

#End Region

#Region "Eventos dtgPrincipal"

    Private Sub dtgPrincipal_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellLeave
        ' If CellValueChanged did not consume the Enter, the grid's own move down a row is undone
        ' with UP, and TAB moves one column to the right instead.
        If Saltar Then
            SendKeys.Send("{UP}")
            SendKeys.Send("{TAB}")
        End If
        Saltar = False
    End Sub

    Private Sub dtgPrincipal_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellClick

        ' A RowIndex of -1 means the header row, which has no values to read.
        If e.RowIndex >= 0 AndAlso Me.dtgPrincipal.Columns(e.ColumnIndex).Name = "btnAyuda" Then
            ' The raw indices 1, 17 and 15 are ColGrid.Id, Id_Guia and Id_producto. The Id value
            ' is turned into a string and then converted back to fit the Integer parameter.
            RaiseEvent evtAyudaViga(dtgPrincipal(1, e.RowIndex).Value.ToString, dtgPrincipal(17, e.RowIndex).Value, dtgPrincipal(15, e.RowIndex).Value)
        End If

    End Sub

    ''' <summary>
    ''' Only a change in one of the three quantity cells (e.ColumnIndex) recomputes the row's total; the
    ''' total the controller then writes raises this event again and is left alone. Where Enter jumps
    ''' next follows the current cell's column.
    ''' </summary>
    Private Sub dtgPrincipal_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellValueChanged

        If e.ColumnIndex = ColGrid.Reproceso Or _
            e.ColumnIndex = ColGrid.Merma Or _
            e.ColumnIndex = ColGrid.Control_Calidad _
        Then

            RaiseEvent evtTotalCantidad(e.ColumnIndex, e.RowIndex)

            Dim intCol As Integer
            Dim intFila As Integer

            ' For example, Enter in Control_Calidad (column 10) moves to Reproceso (11), then
            ' Merma (12), then Total_Control (13).
            Select Case dtgPrincipal.CurrentCell.ColumnIndex

                Case ColGrid.Reproceso
                    If Saltar Then
                        Saltar = False
                        intCol = ColGrid.Merma
                        intFila = dtgPrincipal.CurrentCell.RowIndex
                        dtgPrincipal.CurrentCell = dtgPrincipal.Item(intCol, intFila)
                    End If
                Case ColGrid.Merma
                    If Saltar Then
                        Saltar = False
                        intCol = ColGrid.Total_Control
                        intFila = dtgPrincipal.CurrentCell.RowIndex
                        dtgPrincipal.CurrentCell = dtgPrincipal.Item(intCol, intFila)
                    End If
                Case ColGrid.Control_Calidad
                    If Saltar Then
                        Saltar = False
                        intCol = ColGrid.Reproceso
                        intFila = dtgPrincipal.CurrentCell.RowIndex
                        dtgPrincipal.CurrentCell = dtgPrincipal.Item(intCol, intFila)
                    End If
            End Select

        End If

    End Sub

    Private Sub dtgPrincipal_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dtgPrincipal.EditingControlShowing
        'Objeto TextBox  
        Dim _TextBox As TextBox

        ' The cast assumes every editing control in the grid is a TextBox.
        _TextBox = CType(e.Control, TextBox)
        'le añadimos un manejador para el evento KeyPress  
        RemoveHandler _TextBox.KeyPress, AddressOf Me.validar_KeypressNumero
        ' The RemoveHandler before this line keeps the handler from being attached twice when the
        ' grid reuses the same editing TextBox for another cell.
        AddHandler _TextBox.KeyPress, AddressOf Me.validar_KeypressNumero

    End Sub

    Private Sub validar_KeypressNumero(ByVal sender As System.Object, ByVal e As KeyPressEventArgs)

        Dim _columna As Integer = dtgPrincipal.CurrentCell.ColumnIndex
        Dim _caracter As Char = e.KeyChar

        If dtgPrincipal.CurrentCell.ColumnIndex = ColGrid.Control_Calidad _
        Or dtgPrincipal.CurrentCell.ColumnIndex = ColGrid.Reproceso _
        Or dtgPrincipal.CurrentCell.ColumnIndex = ColGrid.Merma Then

            ' Char.IsNumber accepts any Unicode numeric character, not only 0-9. Backspace is let
            ' through so the user can still delete.
            If Not Char.IsNumber(_caracter) And Not _caracter = ChrW(Keys.Back) Then
                e.KeyChar = ""
            End If


        End If

    End Sub

    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub dtgPrincipal_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown

        Select Case e.KeyValue

            Case Keys.Enter
                ' Suppressing the key stops the grid from moving down a row; the TAB moves to the
                ' next column of the same row.
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")


        End Select

    End Sub


    Private Sub dtgPrincipal_DoubleClick(sender As Object, e As EventArgs) Handles dtgPrincipal.DoubleClick

        ' Only the MotivoMerma column reacts to a double-click. The null check covers an empty
        ' grid.
        If Me.dtgPrincipal.CurrentCell IsNot Nothing AndAlso Me.dtgPrincipal.CurrentCell.ColumnIndex = ColGrid.MotivoMerma Then
            RaiseEvent evtEditar(Me.dtgPrincipal.CurrentCell.ColumnIndex, Me.dtgPrincipal.CurrentRow.Index)
        End If

    End Sub

    Private Sub dtgPrincipal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dtgPrincipal.KeyPress

        Dim Caracter As Char = e.KeyChar
        Dim Letra As String = Caracter.ToString

        If Letra = CStr(ChrW(13)) Then
            SendKeys.Send("{UP}")
            SendKeys.Send("{TAB}")
        End If

    End Sub

#End Region


    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Every command key clears the flag first, so a stale Enter cannot trigger a later jump.
        Saltar = False
        Select Case keyData
            ' Only a bare Enter sets the flag; Shift+Enter and similar combinations fall to Case
            ' Else. Enter and Escape skip the base processing, and the function returns False so
            ' the key still reaches the control.
            Case Keys.Enter
                Saltar = True
            Case Keys.Escape
            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
    End Function


End Class
