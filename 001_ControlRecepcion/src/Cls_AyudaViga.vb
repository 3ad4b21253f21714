Imports System.Data.SqlClient

Public Class Cls_AyudaViga

    Enum ColGrid
        Nro_Guia
        Cliente
        Doc_Ref
    End Enum

    ''' <summary>
    ''' The values 1 and 2 match the Case branches in evtEditCell that decide which column is copied
    ''' out.
    ''' </summary>
    Enum LlamadoBusqueda
        PorGuia = 1
        PorDocRef = 2
    End Enum

    Private WithEvents objform As New Frm_AyudaViga
    Private clsBaseDatos As New CLS_BaseDatos
    Private clsUtiles As New Cls_Utiles
    Private _nombre_actual As String
    ''' <summary>
    ''' Selects what a row click returns. With 1, column 0 goes to Nro_Guia. With 2, column 2 goes
    ''' to Doc_Ref. With any other value, nothing is stored and the form just closes.
    ''' </summary>
    Private Llamado As Integer
    Private Busqueda As Integer
    ''' <summary>
    ''' These hold copies of the constructor arguments. CargarForm receives the same values as
    ''' parameters rather than reading these fields.
    ''' </summary>
    Private intGId_programa As Integer
    Private intGId_Guia As Integer
    Private intGId_producto As Integer


    ''' <summary>
    ''' The columns are added before the data is loaded so the bound table fills the predefined
    ''' columns. ShowDialog blocks, so the caller reads the selection from clsParametros only after
    ''' the form closes.
    ''' </summary>
    Public Sub New(ByVal intId_programa As Integer, ByVal intId_Guia As Integer, ByVal intId_producto As Integer)
        ConfigurarGrilla()
        intGId_programa = intId_programa
        intGId_Guia = intId_Guia
        intGId_producto = intId_producto
        CargarForm(intId_programa, intId_Guia, intId_producto)
        objform.ShowDialog()
    End Sub

    Private Sub evtEditCell(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditCell
        With objform
            Try
                ' The indexes depend on the column order in ConfigurarGrilla. Index 0 is the
                ' "Viga" column and index 2 is the hidden "Cod_comp" column, so Case 1 stores the
                ' Viga value as Nro_Guia and Case 2 stores the product code as Doc_Ref. Any
                ' exception is swallowed and the form stays open.
                Select Case Llamado
                    Case 1
                        clsParametros.Nro_Guia = .dtgPrincipal.Item(0, row).Value
                    Case 2
                        clsParametros.Doc_Ref = .dtgPrincipal.Item(2, row).Value
                End Select
                .Close()
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Refresh requests leave the grid unchanged; the data is loaded only once, from the
    ''' constructor.
    ''' </summary>
    Private Sub evtRefrescarGrilla() Handles objform.evtRefrescarGrilla
    End Sub

    ''' <summary>
    ''' Closes without writing to clsParametros, so the caller's previous values stay in place.
    ''' </summary>
    Private Sub evtCancelar() Handles objform.evtCancelar
        With objform
            Try
                .Close()
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub CargarForm(ByVal intId_programa As Integer, ByVal intId_Guia As Integer, ByVal intId_producto As Integer)
        With objform
            Try
                Dim ds As New DataSet
                ' The array has three slots, indexes 0 to 2. The integer ids are implicitly
                ' converted to strings in the order program, guide, product.
                Dim arrFiltros(2) As String
                arrFiltros(0) = intId_programa
                arrFiltros(1) = intId_Guia
                arrFiltros(2) = intId_producto
                ' The third argument 2 is passed to Seleccion together with the query name and the
                ' three filter values.
                ds = clsBaseDatos.Seleccion("AyudaViga", arrFiltros, 2)
                If ds IsNot Nothing Then
                    ' An empty table is still bound so the grid clears. Only a Nothing result
                    ' shows the failure message.
                    If ds.Tables(0).Rows.Count > 0 Then
                        .dtgPrincipal.ReadOnly = True
                        .dtgPrincipal.DataSource = ds.Tables(0)
                    Else
                        .dtgPrincipal.DataSource = ds.Tables(0)
                    End If
                Else
                    .dtgPrincipal.DataSource = Nothing
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Adds eight columns in a fixed order: Viga, client, product code, description, programmed
    ''' quantity, hung, unhung and kilos. evtEditCell reads cells by position, so inserting or
    ''' reordering columns here changes which values it returns.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal
                    Dim ColViga As New DataGridViewTextBoxColumn
                    Dim ColCliente As New DataGridViewTextBoxColumn
                    Dim ColCod_prod As New DataGridViewTextBoxColumn
                    Dim ColDesprod As New DataGridViewTextBoxColumn
                    Dim ColCom As New DataGridViewTextBoxColumn
                    Dim ColColg As New DataGridViewTextBoxColumn
                    Dim ColDescol As New DataGridViewTextBoxColumn
                    Dim ColKilos As New DataGridViewTextBoxColumn

                    With ColViga
                        .DataPropertyName = "Viga"
                        .HeaderText = "Viga"
                        .Width = 50
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    End With
                    .Columns.Add(ColViga)
                    With ColCliente
                        .DataPropertyName = "nombre_fantasia"
                        .HeaderText = "Cliente"
                        .Width = 120
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    End With
                    .Columns.Add(ColCliente)
                    With ColCod_prod
                        .DataPropertyName = "Cod_comp"
                        .HeaderText = "Cod. Producto"
                        .Width = 80
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        ' The column is hidden but still holds each row's Cod_comp value, which
                        ' Case 2 in evtEditCell reads at index 2.
                        .Visible = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    End With
                    .Columns.Add(ColCod_prod)
                    With ColDesprod
                        .DataPropertyName = "descripcion"
                        .HeaderText = "Descripción"
                        .Width = 160
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                        ' Fill mode gives the description column the width left over by the
                        ' fixed-width columns, so it grows or shrinks with the form.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    End With
                    .Columns.Add(ColDesprod)
                    With ColCom
                        .DataPropertyName = "Cantidad"
                        .HeaderText = "Cant. Prg."
                        .Width = 70
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        ' Programmed quantity is bound but hidden; it stays at index 4 for any
                        ' index-based access.
                        .Visible = False
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    End With
                    .Columns.Add(ColCom)
                    With ColColg
                        .DataPropertyName = "cant_colgado"
                        .HeaderText = "Cant.Colg."
                        .Width = 70
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    End With
                    .Columns.Add(ColColg)
                    With ColDescol
                        .DataPropertyName = "cant_descolgado"
                        .HeaderText = "Cant.Descol."
                        .Width = 70
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    End With
                    .Columns.Add(ColDescol)
                    With ColKilos
                        ' The kilos column shows Kilo_Descol, the weight field returned alongside
                        ' the unhung quantity.
                        .DataPropertyName = "Kilo_Descol"
                        .HeaderText = "Kilos"
                        .Width = 70
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    End With
                    .Columns.Add(ColKilos)
                End With

            Catch ex As Exception

            End Try
        End With
    End Sub

End Class
