Option Strict On

Imports System.Data.SqlClient
Imports Utiles

''' <summary>
''' Vista del Formulario Control de Produccion
''' </summary>
Public Class Frm_Control_Produccion_Agregar
    Dim clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Set by ProcessCmdKey when Enter is pressed and read once by CellLeave.
    ''' </summary>
    Private Saltar As Boolean
    ''' <summary>
    ''' Members count from 0, so Cantidad_Descol = 6, Kilo_Descol = 7 and Motivo = 9. These match
    ''' the literal column indexes tested in the grid handlers, so reordering the enum or the
    ''' columns must keep the two aligned.
    ''' </summary>
    Public Enum ColGrid As Integer
        Seleccionado
        Id
        Viga
        NRO_PROGRAMA
        COD_COMP
        DESCRIPCION
        Cantidad_Descol
        Kilo_Descol
        Reproceso
        Motivo
        Id_Programa
        Id_Producto
        Turno
    End Enum

#Region "Eventos Contralados por Presentador"
    ''' <summary>
    ''' Evento Heredado si es que se da clic en el botón Nuevo
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtNuevo()
    ''' <summary>
    ''' Evento Heredado si es que se da clic en el botón Grabar
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtGrabar()
    ''' <summary>
    ''' Evento Heredado si es que se confirma una edición a la tabla
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    ''' <summary>
    ''' Evento Heredado si es que se da clic en el botón Cancelar
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtCancelar()
    ''' <summary>
    ''' Evento Heredado si es que se presiona alguna tecla
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtKeyPress(ByVal chr As Char)
    ''' <summary>
    ''' Evento Heredado si es que se da clic en el botón Iniciar Edición
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    ''' <summary>
    ''' Evento Heredado si es que se da clic en el botón Buscar
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtBuscar()
    ''' <summary>
    ''' Evento Heredado si es que se da clic en el botón ir al formulario de Modificar Control Produccion
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtModificar()
    ''' <summary>
    ''' Evento Heredado si es que se da clic en el botón Imprimir
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtImprimir()
    ''' <summary>
    ''' Evento Heredado si es que se cambia el valor Seleccionado del ComboBox Filtro 
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtFiltro()
    ''' <summary>
    ''' Evento Heredado si es que se realizar algún cambio al Codigo de Producto 
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtCodProducto(ByVal col As Integer, ByVal row As Integer)
    ''' <summary>
    ''' Evento Heredado si es que se da clic en el botón Buscar Productos
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtBuscarProductos()
    ''' <summary>
    ''' Evento Heredado si es que se da clic en el botón Editar a la tabla
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtEditar(ByVal col As Integer, ByVal row As Integer)
    ''' <summary>
    ''' Evento Heredado si es que se desea cargar la grilla
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtCargarGrilla()
    ''' <summary>
    ''' Evento Heredado si es que se da clic en al botón ir a la Ayuda de programa
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtAyudaPrograma()
    ''' <summary>
    ''' Evento Heredado si es que se da clic en al botón ir a la Ayuda de Control
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtAyudaControlProduccion()
    ''' <summary>
    ''' Evento Heredado si es que se desea limpiar el formulario
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtLimpiar()
    ''' <summary>
    ''' Evento Heredado si es que se dabe realizar una carga de datos inicial
    ''' </summary>
    ''' <remarks></remarks>
    Public Event evtCargarDatos()
#End Region

#Region "Botones"
    ''' <summary>
    ''' Evento si se da clic en el botón Grabar
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        ' Saving is left to whatever handles evtGrabar. The form itself does no validation here.
        RaiseEvent evtGrabar()
    End Sub

    ''' <summary>
    ''' Closes the form directly and does not raise evtCancelar.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtAyudaPrograma()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtImprimir()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtBuscar()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtLimpiar()
    End Sub

    Private Sub btnAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent evtAyudaControlProduccion()
    End Sub


#End Region


#Region "ComboBox"
    Private Sub ddlTurno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlTurno.KeyDown
        Dim keycode As Integer = CInt(e.KeyValue)
        ' Key value 13 is Enter.
        If keycode = 13 Then
            clsUtiles.tab(e)
        End If
    End Sub

#End Region

#Region "Validaciones GRID"


    Private Sub dtgPrincipal_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellLeave
        ' After Enter commits an edit, the grid moves down a row. Sending UP and then TAB brings
        ' the focus back to the same row, one column to the right, so Enter walks across the row.
        ' SendKeys queues these keystrokes, so they take effect after this handler returns.
        If Saltar Then ' Si se presionó "Enter"
            System.Windows.Forms.SendKeys.Send("{UP}")
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
        ' Cleared here so that a later move by mouse or arrow key does not repeat the jump.
        Saltar = False
    End Sub

    Private Sub dtgPrincipal_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dtgPrincipal.EditingControlShowing
        Dim validar As TextBox
        validar = CType(e.Control, TextBox)
        RemoveHandler validar.KeyPress, AddressOf validar_KeypressNumero
        AddHandler validar.KeyPress, AddressOf validar_KeypressNumero
    End Sub


    Private Sub validar_KeypressNumero(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim CurrentColumn As Integer
        Dim caracter As Char
        CurrentColumn = dtgPrincipal.CurrentCell.ColumnIndex
        caracter = e.KeyChar
        ' Cantidad_Descol accepts only digits and Backspace. Setting KeyChar to ChrW(0) discards
        ' the key.
        If dtgPrincipal.CurrentCell.ColumnIndex = 6 Then
            If Not (Char.IsNumber(caracter)) And Not (caracter = ChrW(Keys.Back)) Then
                e.KeyChar = ChrW(0)
            Else
                If dtgPrincipal.CurrentCell.ColumnIndex <> 6 And dtgPrincipal.CurrentCell.ColumnIndex <> 8 Then
                    e.KeyChar = ChrW(0)
                End If
            End If
        ElseIf dtgPrincipal.CurrentCell.ColumnIndex = 7 And dtgPrincipal.CurrentCell.ColumnIndex <> 8 Then
            If Not (Char.IsNumber(caracter)) And Not (caracter = ChrW(Keys.Back)) And Not (caracter = ",") Then
                e.KeyChar = ChrW(0)
            Else
                If dtgPrincipal.CurrentCell.ColumnIndex <> 7 And dtgPrincipal.CurrentCell.ColumnIndex <> 8 Then
                    e.KeyChar = ChrW(0)
                End If
            End If
        End If
    End Sub

    Private Sub dtgPrincipal_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgPrincipal.DoubleClick
        ' Only column 9 (Motivo) raises evtEditar on double-click. The controller receives the
        ' column and row index.
        If dtgPrincipal.CurrentCell IsNot Nothing AndAlso dtgPrincipal.CurrentCell.ColumnIndex = 9 Then
            RaiseEvent evtEditar(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
        End If
    End Sub
    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtgPrincipal.KeyDown
        Dim keycode As Integer = CInt(e.KeyValue)
        ' Key value 13 is Enter. It is handed to clsUtiles.tab together with the event args.
        If keycode = 13 Then
            clsUtiles.tab(e)
        End If
    End Sub
    ''' <summary>
    ''' Runs before the focused control sees the key. Saltar is reset on every key, so it stays set
    ''' only right after an Enter. Enter and Escape return False without calling the base class, so
    ''' the key then goes on to the focused control.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
                        ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Me.Saltar = False
        Select Case keyData
            Case System.Windows.Forms.Keys.Enter ' Si la tecla presionada fue "Enter"
                Me.Saltar = True

            Case System.Windows.Forms.Keys.Escape

            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
        Return False
    End Function
#End Region

#Region "Grid/Combox"
    Private Sub dtgPrincipal_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgPrincipal.CellContentClick
        ' Only column 0 (Seleccionado) raises evtEditar. Content clicks in other columns are
        ' ignored.
        If dtgPrincipal.CurrentCell.ColumnIndex = 0 Then
            RaiseEvent evtEditar(dtgPrincipal.CurrentCell.ColumnIndex, dtgPrincipal.CurrentRow.Index)
        End If

    End Sub
    Private Sub Frm_Control_Produccion_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        ' Minimum size of 766 x 688. It is applied only when a resize ends, so the window can be
        ' dragged smaller while the drag is still in progress.
        If Me.Width < 766 Then
            Me.Width = 766
        End If
        If Me.Height < 688 Then
            Me.Height = 688
        End If
    End Sub

#End Region


End Class
