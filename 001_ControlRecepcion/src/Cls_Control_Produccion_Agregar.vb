' Opens a modal form that lists production lines for one program and shift, lets the user tick
' lines, and saves each ticked line as a production control detail record. The constructor fixes
' the order of work: permissions first, where the Escribir flag enables the save button and sets
' the reprocess flag, then the shift list, the chosen shift and date, the grid columns, and last
' the rows from the ControlProduccion selection. The form's save event reaches grabar, which reads
' cells by index, so those indices depend on the column order built in ConfigurarGrilla. Text
' values pass through Comillas before they go to the data layer.
Imports System.Data.SqlClient
Public Class Cls_Control_Produccion_Agregar
    Private WithEvents objform As New Frm_Control_Produccion_Agregar

#Region "VARIABLES"
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' Set to True in the constructor and back to False after a save; grabar writes rows only while
    ''' it is True.
    ''' </summary>
    Private bolEstado_Nuevo As Boolean
    'Id_del formulario Actual
    Private intId_ControlViga As Integer
    Private intId_Viga As Integer
    Private intId_Programa As Integer
    Private str_Programa As String
    ''' <summary>
    ''' Prefix for selection names, so ValorMaximo asks for "ControlProduccionMax".
    ''' </summary>
    Private strClase As String
    Private bolGuardar As Boolean = False
#End Region
    Private bolIniciado As Boolean
    Private bolReproceso As Boolean
    Private Id As Integer

    ''' <summary>
    ''' Control is shown as the control number, idturno selects the shift, fecha replaces today's
    ''' date in the date box, and prg is the program whose grid rows are loaded.
    ''' </summary>
    Public Sub New(ByVal objformPrincipal As Form, ByVal Control As String, ByVal idturno As Integer, _
                   ByVal fecha As String, ByVal prg As String)

        With objform
            bolIniciado = True
            ' ------------Nuevo Formulario--------------------
            'Estamos en modo ingresar nuevo Reporte
            bolEstado_Nuevo = True
            strClase = "ControlProduccion"

            Permiso(My.Resources.msgValoresFormulario.ControlProduccion)
            PermisoReproceso(My.Resources.msgValoresFormulario.DescolgadoReproceso)

            ' Today's date goes in first; the fecha argument overwrites it a few lines below.
            objform.tbxFecha.Controls(0).Text = Format(Date.Now, "dd/MM/yyyy")

            ' The shift list has to be bound before SelectedValue can pick idturno from it.
            Turno()
            .ddlTurno.SelectedValue = idturno

            .tbxFecha.Controls(0).Text = fecha

            ' str_Programa must be set before CargarGrilla, which passes it quoted as the first
            ' selection argument.
            str_Programa = prg
            ' Columns are built before the rows arrive so that the table binds to these columns
            ' through their DataPropertyName.
            ConfigurarGrilla()
            .tbxControl.Text = Control.ToString

            CargarGrilla()

            ' Blocks until the form is closed, which grabar does after a save.
            .ShowDialog()
            bolIniciado = False
        End With

    End Sub
    ''' <summary>
    ''' Mirrors the grid column order built in ConfigurarGrilla: Seleccionado is index 0, Id is 1,
    ''' and so on up to Turno at 13, with Id_Programa at 11 matching the Id_Prg_Enc column.
    ''' </summary>
    Public Enum ColGrid As Integer
        Seleccionado
        Id
        Viga
        NRO_PROGRAMA
        Nombre_Fantasia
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
#Region "PROPIEDADES"
    Public Property Id_ControlViga() As Integer
        Get
            Return intId_ControlViga
        End Get
        Set(ByVal value As Integer)
            intId_ControlViga = value
        End Set
    End Property
    Public Property Id_Viga() As Integer
        Get
            Return intId_Viga
        End Get
        Set(ByVal value As Integer)
            intId_Viga = value
        End Set
    End Property
    Public Property Id_Programa() As Integer
        Get
            Return intId_Programa
        End Get
        Set(ByVal value As Integer)
            intId_Programa = value
        End Set
    End Property
#End Region


#Region "EVENTOS"
    Private Sub evtGrabar() Handles objform.evtGrabar
        grabar()
    End Sub
    Private Sub evtBuscar() Handles objform.evtBuscar
    End Sub
    Private Sub evtLimpiar() Handles objform.evtLimpiar
    End Sub
    Private Sub evtCargarControlProduccion() Handles objform.evtCargarDatos
    End Sub

#End Region

    ''' <summary>
    ''' Wraps a value in single quotes and doubles any quote inside it, so it can be passed as a
    ''' quoted SQL text literal; for example a'b becomes 'a''b', and Nothing becomes a pair of
    ''' quotes with nothing between them.
    ''' </summary>
    Private Function Comillas(ByVal valor As Object) As String
        Return "'" & Replace(Convert.ToString(valor), "'", "''") & "'"
    End Function

    ''' <summary>
    ''' Loads the rows for the program and the selected shift; Arg holds two values and 1 is passed
    ''' with it as its last index. A Nothing result shows an error message, an empty table is still
    ''' bound so the grid shows no rows, and any exception is shown in a message box with the grid
    ''' left as it was.
    ''' </summary>
    Private Sub CargarGrilla()
        With objform
            Try


                Dim cant As Double = 0
                Dim sesion As DataSet
                Dim dr As DataRow
                Dim Arg(1) As String

                Arg(0) = Comillas(str_Programa)
                ' The shift value is turned into text without Comillas, unlike the program name.
                Arg(1) = .ddlTurno.SelectedValue
                sesion = New DataSet

                sesion = clsBaseDatos.Seleccion("ControlProduccion", Arg, 1)


                If Not sesion Is Nothing Then

                    If sesion.Tables(0).Rows.Count > 0 Then


                        For Each dr In sesion.Tables(0).Rows


                            .dtgPrincipal.DataSource = sesion.Tables(0)

                            If IsDBNull(dr(8)) Then

                            End If

                            .dtgPrincipal.AllowUserToResizeRows = False
                            .dtgPrincipal.AllowUserToAddRows = False
                        Next

                        ' The ready status is set only when rows were found.
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else

                        .dtgPrincipal.DataSource = sesion.Tables(0)

                        .dtgPrincipal.AllowUserToAddRows = False
                    End If

                Else

                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If


            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

            End Try
        End With
    End Sub


    ''' <summary>
    ''' Proposes the next control number by reading N_Mayor from the ControlProduccionMax selection
    ''' and writing N_Mayor + 1 into tbxControl, so 41 gives 42; a null N_Mayor or an empty table
    ''' gives 1, and a Nothing result leaves the box unchanged.
    ''' </summary>
    Private Sub ValorMaximo()
        With objform
            Dim sesion As DataSet
            Dim dr As DataRow
            Dim Arg(0) As String
            Arg(0) = ""

            sesion = New DataSet

            sesion = clsBaseDatos.Seleccion(strClase & "Max", Arg, -1)

            If Not sesion Is Nothing Then

                If sesion.Tables(0).Rows.Count > 0 Then
                    For Each dr In sesion.Tables(0).Rows

                        If IsDBNull(dr("N_Mayor")) Then
                            .tbxControl.Text = 1
                        Else
                            .tbxControl.Text = dr("N_Mayor") + 1
                        End If

                    Next
                Else

                    .tbxControl.Text = 1
                End If

            End If
        End With
    End Sub
    ''' <summary>
    ''' Sets the shift dropdown to the Id returned by the CapturarTurno selection; if several rows
    ''' come back, the last one decides. Errors are shown in a message box and the selection stays
    ''' as it was.
    ''' </summary>
    Private Sub CapturarTurno()
        Try
            With objform
                Dim sesion As DataSet
                Dim dr As DataRow
                Dim Arg(0) As String
                Arg(0) = ""

                sesion = New DataSet

                sesion = clsBaseDatos.Seleccion("CapturarTurno", Arg, -1)

                If Not sesion Is Nothing Then
                    If sesion.Tables(0).Rows.Count > 0 Then
                        For Each dr In sesion.Tables(0).Rows
                            .ddlTurno.SelectedValue = dr("Id")
                        Next
                    End If
                End If

            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

        End Try
    End Sub


    ''' <summary>
    ''' Binds the shift dropdown to the Turno selection. An empty table is still bound and the
    ''' status bar reports that the search found nothing; a Nothing result shows the
    ''' operation-failed message.
    ''' </summary>
    Private Sub Turno()

        Try
            With objform
                Dim sesion As DataSet
                Dim Arg(0) As String
                Arg(0) = ""

                sesion = New DataSet

                sesion = clsBaseDatos.Seleccion("Turno", Arg, -1)

                If Not sesion Is Nothing Then

                    If sesion.Tables(0).Rows.Count > 0 Then


                        .ddlTurno.DataSource = sesion.Tables(0)
                    Else
                        .ddlTurno.DataSource = sesion.Tables(0)
                        .staLabel.Text = My.Resources.Mensajes.ErrorBusquedaNoProdujoResult

                    End If

                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

        End Try

    End Sub


    ''' <summary>
    ''' Saves one detail record per ticked row. A row is taken only if its column 0 cell is not
    ''' DBNull and is True (Marcado comes as a flag).
    ''' </summary>
    Private Sub grabar()
        ' Any exception lands in the Catch below: the message is shown, rows saved before the
        ' failure are not undone here, and the form stays open because Close is never reached.
        Try
            Dim res As Boolean = True
            Dim Arg(32) As String


            Dim Id_Programa As Integer
            Dim intResultado As Integer
            With objform
                ' ArgDet has 13 slots, 0 to 12, filled from fixed grid column indices; the 12
                ' passed with it is its last index.
                Dim ArgDet(12) As String

                ' AllowUserToAddRows was turned off when the grid was loaded, so RowCount holds no
                ' blank new row to skip.
                For i As Integer = 0 To .dtgPrincipal.RowCount - 1

                    ' The DBNull test comes first, so a row whose Marcado value is unset is
                    ' skipped rather than compared with True.
                    If Not IsDBNull(.dtgPrincipal(0, i).Value) Then
                        If .dtgPrincipal(0, i).Value = True Then
                            If bolEstado_Nuevo Then
                                ' Viga and program number, columns 2 and 3, are passed as they
                                ' are; product code and description, columns 5 and 6, are quoted.
                                ArgDet(0) = .dtgPrincipal(2, i).Value
                                ArgDet(1) = .dtgPrincipal(3, i).Value
                                ArgDet(2) = Comillas(.dtgPrincipal(5, i).Value)
                                ArgDet(3) = Comillas(.dtgPrincipal(6, i).Value)


                                ArgDet(4) = .dtgPrincipal(7, i).Value
                                ' Kilo and reprocess, columns 8 and 9, are turned into Decimal and
                                ' a comma decimal separator is swapped for a dot, so 12,5 under a
                                ' comma culture becomes 12.5, and under a dot culture the text is
                                ' already 12.5; Decimal.ToString prints no group separators.
                                ArgDet(5) = CDec(.dtgPrincipal(8, i).Value).ToString.Replace(",", ".")
                                ArgDet(6) = CDec(.dtgPrincipal(9, i).Value).ToString.Replace(",", ".")
                                ' Motivo (column 10) is quoted, Id_Prg_Enc (11) and Id_Producto
                                ' (12) are not, and Turno (13) is quoted.
                                ArgDet(7) = Comillas(.dtgPrincipal(10, i).Value)
                                ArgDet(8) = .dtgPrincipal(11, i).Value
                                ArgDet(9) = .dtgPrincipal(12, i).Value
                                ArgDet(10) = Comillas(.dtgPrincipal(13, i).Value)
                                ' The control number is the trimmed text of tbxControl, quoted like
                                ' the text values, as the box takes any text.
                                ArgDet(11) = Comillas(.tbxControl.Text.Trim)
                                ' The hidden Id column, index 1, goes in the last slot.
                                ArgDet(12) = .dtgPrincipal(1, i).Value

                                intResultado = clsBaseDatos.AgregarActualizarDatos("ControlProduccionDet", ArgDet, 12, True)

                            End If

                        End If
                    End If

                Next

                ' The confirmation appears after the loop even when no row was ticked or
                ' bolEstado_Nuevo was False.
                MsgBox(My.Resources.Mensajes.msgOperacionRealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                Me.Id = Id_Programa
                ' Closing ends ShowDialog in the constructor once this handler returns.
                .Close()
                bolEstado_Nuevo = False
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

        End Try
    End Sub


    ''' <summary>
    ''' Nuevo is -1, the value CInt(True) gives in Visual Basic, and Modificar is 0, the value of
    ''' False.
    ''' </summary>
    Public Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum
    ''' <summary>
    ''' Adds fourteen grid columns in a fixed order, each bound to a table column through
    ''' DataPropertyName; grabar and ColGrid depend on that order. Id, Cod_Comp, Reproceso,
    ''' Id_Prg_Enc, Id_Producto and Turno are hidden but still hold the values grabar saves, and the
    ''' check box is the only visible column a user can edit.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        Try
            Dim Column1 As DataGridViewTextBoxColumn
            Dim col2 As DataGridViewTextBoxColumn
            Dim col3 As DataGridViewTextBoxColumn
            Dim col4 As DataGridViewTextBoxColumn
            Dim col5 As DataGridViewTextBoxColumn
            Dim col6 As DataGridViewTextBoxColumn
            Dim col7 As DataGridViewTextBoxColumn
            Dim col8 As DataGridViewTextBoxColumn
            Dim col11 As DataGridViewTextBoxColumn
            Dim col12 As DataGridViewTextBoxColumn
            Dim col13 As DataGridViewTextBoxColumn

            With objform
                With .dtgPrincipal

                    '---------------------------------Columna 0
                    Dim col0 As New DataGridViewCheckBoxColumn
                    With col0
                        ' Marcado from the selected table feeds the tick that grabar checks.
                        .DataPropertyName = "Marcado"
                        .HeaderText = ""
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .Width = 20
                        .ReadOnly = False
                        .Visible = True
                    End With
                    .Columns.Add(col0)
                    '---------------------------------Columna 1---------------------
                    Column1 = New DataGridViewTextBoxColumn
                    With Column1
                        .DataPropertyName = "Id"
                        .HeaderText = "Id"
                        .Width = 80
                        .Visible = False

                    End With
                    .Columns.Add(Column1)
                    '----------------------------------------------
                    col2 = New DataGridViewTextBoxColumn
                    With col2
                        .DataPropertyName = "Viga"
                        .HeaderText = "Viga"
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        .Width = 50
                        .ReadOnly = True
                    End With
                    .Columns.Add(col2)
                    '----------------------------------------
                    col3 = New DataGridViewTextBoxColumn
                    With col3
                        .DataPropertyName = "Nro_programa"
                        .HeaderText = "N° Prog."
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        .Width = 40
                        .ReadOnly = True
                        .Visible = True

                    End With
                    .Columns.Add(col3)
                    '--------------------------------------
                    col4 = New DataGridViewTextBoxColumn
                    With col4
                        .DataPropertyName = "Nombre_Fantasia"
                        .HeaderText = "Cliente"
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                        ' Cliente, Producto and Estado share the leftover grid width through Fill.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(col4)
                    '-------------------------------------
                    col5 = New DataGridViewTextBoxColumn
                    With col5
                        .DataPropertyName = "Cod_Comp"
                        .HeaderText = "Cód.Producto"
                        .Width = 90
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(col5)
                    '--
                    col6 = New DataGridViewTextBoxColumn
                    With col6
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Producto"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(col6)
                    '-------------------------------col7
                    col7 = New DataGridViewTextBoxColumn
                    With col7
                        .DataPropertyName = "Cantidad_DesCol"
                        .HeaderText = "Cantidad"
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(col7)
                    '--------------------------------------------------
                    col8 = New DataGridViewTextBoxColumn
                    With col8
                        .DataPropertyName = "Kilo_Descol"
                        .HeaderText = "Kilo"
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        .Width = 60
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(col8)
                    ''----------------------------col11-----------------------
                    col11 = New DataGridViewTextBoxColumn
                    With col11
                        .DataPropertyName = "Reproceso"
                        .HeaderText = "Reproceso"
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        .Width = 80
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(col11)
                    ''----------------------------col12-----------------------
                    col12 = New DataGridViewTextBoxColumn
                    With col12
                        .DataPropertyName = "Motivo"
                        .HeaderText = "Estado"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(col12)
                    '-----------------------------------------------
                    '--------------------------------------
                    col13 = New DataGridViewTextBoxColumn
                    With col13
                        ' Id_Prg_Enc sits at index 11, which ColGrid names Id_Programa.
                        .DataPropertyName = "Id_Prg_Enc"
                        .HeaderText = "Id_Prg_Enc"
                        .Width = 60
                        .ReadOnly = False
                        .Visible = False
                    End With
                    .Columns.Add(col13)
                    '--------------------------------------
                    Dim colIdProducto As New DataGridViewTextBoxColumn
                    With colIdProducto
                        .DataPropertyName = "Id_Producto"
                        .HeaderText = "Id_Producto"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(colIdProducto)
                    '-----------------------------
                    Dim colTurno As New DataGridViewTextBoxColumn
                    With colTurno
                        .DataPropertyName = "Turno"
                        .HeaderText = "Turno"
                        .Width = 60
                        .ReadOnly = True
                        .Visible = False
                    End With
                    .Columns.Add(colTurno)

                    '-----------------------------
                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black
                End With

            End With
        Catch ex As Exception

        End Try


    End Sub

#Region "ENUMNERACIONES"

    Public Enum ColDatos

        Id_ControlViga
        Id_Viga

    End Enum

#End Region


#Region "HEREDACIONES"

#End Region
    ''' <summary>
    ''' Enables the save button from the Escribir flag of the permission rows for the menu; with
    ''' several rows the last one decides, and with no rows or a Nothing result the button keeps its
    ''' current state.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        Dim sesion As DataSet
        Dim row As DataRow
        With objform
            sesion = New DataSet

            sesion = clsBaseDatos.Cargar_Permiso(intMenu)


            If Not sesion Is Nothing Then

                If sesion.Tables(0).Rows.Count > 0 Then
                    For Each row In sesion.Tables(0).Rows
                        'permiso ingresar nuevo producto

                        .btnGrabar.Enabled = CBool(row("Escribir"))

                    Next
                End If

            End If
        End With
    End Sub

    ''' <summary>
    ''' Stores the Escribir flag of the reprocess menu in bolReproceso, with the last row deciding;
    ''' with no rows the flag stays False.
    ''' </summary>
    Private Sub PermisoReproceso(ByVal intMenu As Integer)
        Dim sesion As DataSet
        Dim row As DataRow
        With objform
            sesion = New DataSet

            sesion = clsBaseDatos.Cargar_Permiso(intMenu)


            If Not sesion Is Nothing Then

                If sesion.Tables(0).Rows.Count > 0 Then
                    For Each row In sesion.Tables(0).Rows
                        bolReproceso = CBool(row("Escribir"))
                    Next
                End If

            End If
        End With
    End Sub
End Class
