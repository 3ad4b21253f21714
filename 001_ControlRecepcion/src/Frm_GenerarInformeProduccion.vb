' Lets the user filter production data by client, reception date range, program number range, a
' three-way state (RadioButton1–3) and a flag (CheckBox1), then either list it or print it.
' Genera_Grid sends the filters to the stored procedure sp_Produccion, binds the first returned
' table to dtgPrincipal and hands it to FormatGrid, which styles the columns by name. Imprimir
' passes the same filters, under the report's own parameter names, to the Crystal report
' CrpProduccion and opens it in a viewer form. The code calls oConexion.BDD_("Evtanor") before
' each use of the shared StrCon, and the client lookup relies on unCliente, which is created in
' Load.
Imports System.Data.SqlClient
Imports System
Imports DevComponents.DotNetBar.Controls
Imports System.Data
Imports System.Data.SqlDbType
Imports DevComponents.DotNetBar
Public Class Frm_GenerarInformeProduccion
    ''' <summary>
    ''' Used only through BDD_("Evtanor"), which Load and Genera_Grid call before they read StrCon.
    ''' </summary>
    Dim oConexion As New ClsConexion
    ''' <summary>
    ''' Created in Load from StrCon and reused by every Consulta_Cte call, so a client lookup
    ''' requires the form to have loaded first.
    ''' </summary>
    Dim unCliente As Clientes
    Enum ColGrid
        Id = 0
        CodComp = 1
        Descripcion = 2
        Cantidad = 3
    End Enum

    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtLimpiar()

    Dim clsUtiles As New Cls_Utiles

#Region "Subs y Funciones"

    ''' <summary>
    ''' strControl picks the target box, and only "Desde" or "Hasta" does anything. A non-empty box
    ''' seeds the shared clsParametros.Id_Nro_Programa, so the help starts from the current number.
    ''' After Cls_AyudaPrograma is constructed, whatever that shared value then holds is written
    ''' back into the box. CInt throws on text that is not numeric.
    ''' </summary>
    Private Sub evtAyudaPrograma(ByVal strControl As String)
        If strControl = "Desde" Then
            If tbxNumeroProgramaDesde.Text.Trim <> "" Then
                clsParametros.Id_Nro_Programa = CInt(tbxNumeroProgramaDesde.Text.Trim)
            End If
            Dim ayu As New Cls_AyudaPrograma(Me)
            tbxNumeroProgramaDesde.Text = clsParametros.Id_Nro_Programa.ToString
            tbxNumeroProgramaDesde.Focus()
        End If
        If strControl = "Hasta" Then
            If tbxnumeroProgramaHasta.Text.Trim <> "" Then
                clsParametros.Id_Nro_Programa = CInt(tbxnumeroProgramaHasta.Text.Trim)
            End If
            Dim ayu As New Cls_AyudaPrograma(Me)
            tbxnumeroProgramaHasta.Text = clsParametros.Id_Nro_Programa.ToString
            tbxnumeroProgramaHasta.Focus()
        End If

    End Sub

#End Region

#Region "Eventos Controles"

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusqueda.Click
        Genera_Grid()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        Limpiar()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Imprimir catches all of its own exceptions, so FrmWait.Close is still reached when the
        ' report fails. Because the viewer is opened with Show and not ShowDialog, the wait form
        ' closes as soon as the viewer appears.
        FrmWait.Show()
        Imprimir()
        FrmWait.Close()

    End Sub

    Private Sub btnAyudaPrgDesde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxNumeroProgramaDesde.ButtonCustomClick
        evtAyudaPrograma("Desde")
    End Sub

    Private Sub btnAyudaPrgHasta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxnumeroProgramaHasta.ButtonCustomClick
        evtAyudaPrograma("Hasta")
    End Sub

    Private Sub tbxRecepInicio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' KeyData includes modifier keys, so Shift+Enter or Ctrl+Enter does not match here, while
        ' the handlers that test KeyValue match Enter whatever modifiers are held.
        Select Case e.KeyData
            ' F4 is matched but does nothing, so it never reaches the Enter branch.
            Case Keys.F4
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxRecepFinal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyData
            Case Keys.F4
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxPorCliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxRecepInicio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' When clsUtiles.SoloNumeros returns True, the key is marked handled so the box ignores
        ' it, and evtKeyPress is not raised. Only keys it lets through are forwarded to listeners.
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub

    Private Sub tbxRecepFinal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
            Exit Sub
        End If
        RaiseEvent evtKeyPress(e.KeyChar)
    End Sub

    Private Sub tbxFechaRecepcionDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxFechaRecepcionHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxFechaCompromisoDesde_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxFechaCompromisoHasta_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub


    Private Sub dtgPrincipal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyValue
            Case Keys.Enter

        End Select
    End Sub

    Private Sub tbxPorCliente_ButtonCustomClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxPorCliente.ButtonCustomClick
        ' codigocte is shared with the client help dialog. It is reset before the dialog opens so
        ' that a stale code is not shown when nothing is picked. In that case the box receives 0,
        ' which the Leave handler treats as all clients.
        codigocte = 0
        ayuClientesAll.ShowDialog()
        tbxPorCliente.Text = codigocte
        ' Cleared again so the next Leave or help call does not see this code.
        codigocte = 0
        tbxPorCliente.Focus()
        ' Focus and then a Tab move focus out of tbxPorCliente, which fires its Leave handler.
        ' That handler looks up and shows the client name for the chosen code.
        SendKeys.Send("{TAB}")
    End Sub

#End Region

#Region "Eventos KeyPress"


    Private Sub Frm_GenerarInformeProduccion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tbxPorCliente.Text = 0
        txtNombreCliente.Text = "TODOS"
        ' ToShortDateString drops the time of day, so both date filters start at today with no
        ' time part.
        tbxFechaRecepcionDesde.Value = Now.ToShortDateString
        tbxFechaRecepcionHasta.Value = Now.ToShortDateString
        ' The range 1 to 999999 is the default for the program numbers.
        tbxNumeroProgramaDesde.Value = 1
        tbxnumeroProgramaHasta.Value = 999999
        ' Must run before StrCon is passed to the Clientes constructor on the next line.
        oConexion.BDD_("Evtanor")
        unCliente = New Clientes(StrCon)
    End Sub

    Private Sub tbxPorCliente_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxPorCliente.Leave
        codigocte = 0
        If tbxPorCliente.Text <> "" And tbxPorCliente.Text <> "0" Then
            Consulta_Cte()
        Else
            tbxPorCliente.Text = "0"
            txtNombreCliente.Text = "TODOS"
        End If
    End Sub

    Private Sub Consulta_Cte()
        ' The lookup sends the box text as rutcte with tipo 1. Leer returning True means the
        ' client was found, and its name is then trimmed for display.
        unCliente.rutcte = tbxPorCliente.Text
        unCliente.tipo = 1
        If unCliente.Leer() = True Then
            txtNombreCliente.Text = unCliente.nomcte.Trim()
        Else
            MsgBox("Cliente NO Existe en Maestro", MsgBoxStyle.Information, "Error Leave")
            ' The unknown code stays in tbxPorCliente and focus returns to it. A search run anyway
            ' still sends that code to the procedure.
            txtNombreCliente.Clear()
            tbxPorCliente.Focus()
        End If
    End Sub

    ''' <summary>
    ''' One handler is shared by most input controls so that Enter behaves like Tab. CheckBox1 is
    ''' left out because its Enter goes to the search button instead.
    ''' </summary>
    Private Sub tbxPorCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxPorCliente.KeyPress, tbxNumeroProgramaDesde.KeyPress, RadioButton1.KeyPress, RadioButton2.KeyPress, RadioButton3.KeyPress, tbxFechaRecepcionDesde.KeyPress, tbxFechaRecepcionHasta.KeyPress, tbxnumeroProgramaHasta.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

#End Region

#Region "Eventos Botones"

    Private Sub Limpiar()
        tbxPorCliente.Text = ""
        tbxNumeroProgramaDesde.Value = 1
        tbxnumeroProgramaHasta.Value = 999999
        tbxFechaRecepcionDesde.Value = Now.ToShortDateString
        tbxFechaRecepcionHasta.Value = Now.ToShortDateString
        dtgPrincipal.DataSource = Nothing
        dtgPrincipal.Refresh()
        tbxPorCliente.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch. The first five filters go to the procedure as named
    ''' parameters, and the state and flag are appended as literal digits. Any failure is shown in a
    ''' message box and leaves the grid empty.
    ''' </summary>
    Private Sub Genera_Grid()
        Try
            dtgPrincipal.DataSource = Nothing
            Dim cnx As SqlConnection
            Dim Sql As String
            Dim adp As SqlDataAdapter
            Dim Ds As DataSet
            Ds = New DataSet
            ' Called before StrCon is read, as in Load.
            oConexion.BDD_("Evtanor")

            cnx = New SqlConnection(StrCon)
            cnx.Open()
            ' The statement is assembled in two parts: named placeholders for the values taken
            ' from input controls, then digits chosen from the radios and the checkbox.
            Sql = "exec Evtanor..sp_Produccion @Cliente, @RecepcionIni, @RecepcionFin, @ProgramaIni, @ProgramaFin, "
            ' Example: with RadioButton2 and CheckBox1 checked, the statement ends "@ProgramaFin,
            ' 1, 1". With RadioButton3 checked and CheckBox1 unchecked, it ends "@ProgramaFin, 2,
            ' 0".
            If RadioButton1.Checked Then
                Sql = Sql & "0"
            End If
            If RadioButton2.Checked Then
                Sql = Sql & "1"
            End If
            If RadioButton3.Checked Then
                Sql = Sql & "2"
            End If
            Sql = Sql + ", " & IIf(CheckBox1.Checked = True, "1", "0")

            Ds = New DataSet
            adp = New SqlDataAdapter(Sql, cnx)
            ' The client code is sent as the box text, for example "0" for all clients. The dates
            ' and program numbers are sent as the controls' Value.
            adp.SelectCommand.Parameters.AddWithValue("@Cliente", tbxPorCliente.Text)
            adp.SelectCommand.Parameters.AddWithValue("@RecepcionIni", tbxFechaRecepcionDesde.Value)
            adp.SelectCommand.Parameters.AddWithValue("@RecepcionFin", tbxFechaRecepcionHasta.Value)
            adp.SelectCommand.Parameters.AddWithValue("@ProgramaIni", tbxNumeroProgramaDesde.Value)
            adp.SelectCommand.Parameters.AddWithValue("@ProgramaFin", tbxnumeroProgramaHasta.Value)
            ' The inner Finally closes the connection even when Fill throws. The exception then
            ' passes on to the outer Catch.
            Try
                adp.Fill(Ds)
            Finally
                cnx.Close()
            End Try

            ' Only the first result set is shown, so any further tables the procedure returns are
            ' ignored.
            dtgPrincipal.DataSource = Ds.Tables(0)
            ' FormatGrid looks up columns by name. If the procedure stops returning any of them,
            ' the lookup gives Nothing and the With block throws, which the Catch here reports and
            ' turns into an empty grid.
            FormatGrid()
            dtgPrincipal.Focus()
            dtgPrincipal.Visible = True
            ' With an empty result, row 0 does not exist, so the current cell is only set when
            ' there are rows and an empty search leaves the grid blank.
            If dtgPrincipal.Rows.Count > 0 Then
                ' Column index 1 of the first row becomes current. Which data that is depends on
                ' the column order the procedure returns.
                dtgPrincipal.CurrentCell = Me.dtgPrincipal.Item(1, 0)
            End If

        Catch ex As Exception
            ' Any failure, whether in the query, the binding or FormatGrid, is shown to the user.
            ' The grid is then unbound inside its own Try, so a second error there is swallowed.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Problema en Búsqueda")
            Try
                dtgPrincipal.DataSource = Nothing
            Catch ex2 As Exception

            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Requires dtgPrincipal to be bound to a table containing every column named below. The first
    ''' block styles the whole grid, and each later block sets the width, header, editing and
    ''' visibility of one column.
    ''' </summary>
    Private Sub FormatGrid()
        With Me.dtgPrincipal
            .AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
            .AllowUserToOrderColumns = False
            .AllowUserToResizeRows = False
            .ScrollBars = ScrollBars.Both
            .BackColor = Color.White
            .BackgroundColor = Color.Lavender
            .BorderStyle = BorderStyle.FixedSingle
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            .DisplayedRowCount(True)
            .Font = New Font("Tahoma", 8)
            .MultiSelect = False
            .RowHeadersVisible = False
            .RowsDefaultCellStyle.BackColor = Color.LightSteelBlue
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End With

        With Me.dtgPrincipal.Columns("RUT")
            .Width = 70
            .HeaderText = "Rut Cliente"
            .ReadOnly = True
            .SortMode = DataGridViewColumnSortMode.NotSortable
        End With

        With Me.dtgPrincipal.Columns("cliente")
            .Width = 120
            .HeaderText = "Nombre Cliente"
            .Visible = True
        End With

        With Me.dtgPrincipal.Columns("DESCRIPCION")
            .Width = 145
            .HeaderText = "Descripción"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("recep_fecha")
            .Width = 70
            .HeaderText = "Fecha Recepción"
            .ReadOnly = True
            ' The reception date and NRO_GUIA are shown only when CheckBox1 is checked, matching
            ' the flag Genera_Grid sends as the last argument.
            .Visible = CheckBox1.Checked
        End With

        With Me.dtgPrincipal.Columns("recep_cant")
            .Width = 60
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .HeaderText = "Cantidad Recepción"
            ' The digit pattern groups thousands. For example, 1234567 displays as 1,234,567 with
            ' the culture's separator, and 0 displays as "0" because the last placeholder is a 0.
            .DefaultCellStyle.Format = "###,###,##0"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("programa_fecha")
            .Width = 70
            .HeaderText = "Fecha Programa"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("programa_cant")
            .Width = 55
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .HeaderText = "Cantidad Programa"
            .DefaultCellStyle.Format = "###,###,##0"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("colgado_fecha")
            .Width = 70
            .HeaderText = "Fecha Colgado"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("colgado_cant")
            .Width = 55
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .HeaderText = "Cantidad Colgado"
            .DefaultCellStyle.Format = "###,###,##0"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("descolgado_fecha")
            .Width = 70
            .HeaderText = "Fecha Descolgado"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("descolgado_cant")
            .Width = 65
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .HeaderText = "Cantidad Descolgado"
            .DefaultCellStyle.Format = "###,###,##0"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("descolgado_kg")
            .Width = 65
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .HeaderText = "Kilos Descolgado"
            .DefaultCellStyle.Format = "###,###,##0"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("calidad_fecha")
            .Width = 75
            .HeaderText = "Fecha Calidad"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("calidad_cant")
            .Width = 55
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .HeaderText = "Cantidad Calidad"
            .DefaultCellStyle.Format = "###,###,##0"
            .ReadOnly = True
        End With

        With Me.dtgPrincipal.Columns("Total_Control")
            .Width = 60
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .HeaderText = "Cant. Calidad"
            .DefaultCellStyle.Format = "###,###,##0"
            .ReadOnly = True
            ' Total_Control is formatted but always hidden.
            .Visible = False

        End With

        With Me.dtgPrincipal.Columns("NRO_GUIA")
            .Width = 50
            .HeaderText = "N° Guia"
            .ReadOnly = True
            .Visible = CheckBox1.Checked
        End With


        With Me.dtgPrincipal.Columns("NRO_PROGRAMA")
            .Width = 40
            .HeaderText = "N° Prog."
            .ReadOnly = True
        End With


    End Sub

    Private Sub tbxnumeroProgramaHasta_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    ''' <summary>
    ''' Loads CrpProduccion.rpt from the Reporte folder under the application directory. Each of its
    ''' seven parameters is then set in the same way: get CurrentValues, add one discrete value, and
    ''' apply it. Every report table is then logged on with the settings credentials before the
    ''' viewer opens. The parameter names must match those defined in the .rpt file, and they differ
    ''' from the names used in Genera_Grid.
    ''' </summary>
    Private Sub Imprimir()
        Try
            ' The shared user and pass come from application settings, not from the connection
            ' used by the grid.
            user = My.Settings.UsuarioBD
            pass = My.Settings.ClaveInforme

            Dim crConnectionInfo As New CrystalDecisions.Shared.ConnectionInfo()
            With crConnectionInfo
                .ServerName = mi_Servidor
                .DatabaseName = "Evtanor"
                .UserID = user
                .Password = pass
            End With

            Dim rep As New CrpProduccion
            Dim vi As FrmCrystalReport = New FrmCrystalReport
            Dim appPath As String
            appPath = My.Application.Info.DirectoryPath
            rep.Load(appPath + "\Reporte\CrpProduccion.rpt")

            Dim p1 As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim p2 As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim p3 As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim p4 As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim p5 As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim p6 As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim p7 As New CrystalDecisions.Shared.ParameterDiscreteValue

            Dim parameterField As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition
            parameterField = rep.DataDefinition.ParameterFields("@Cliente")
            Dim discreteValues As CrystalDecisions.Shared.ParameterValues = parameterField.CurrentValues
            p1.Value = tbxPorCliente.Text
            discreteValues.Add(p1)
            parameterField.ApplyCurrentValues(discreteValues)

            Dim parameterField1 As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition
            parameterField1 = rep.DataDefinition.ParameterFields("@Recepcion_ini")
            Dim discreteValues1 As CrystalDecisions.Shared.ParameterValues = parameterField1.CurrentValues
            p2.Value = tbxFechaRecepcionDesde.Value
            discreteValues1.Add(p2)
            parameterField1.ApplyCurrentValues(discreteValues1)

            Dim parameterField2 As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition
            parameterField2 = rep.DataDefinition.ParameterFields("@Recepcion_fin")
            Dim discreteValues2 As CrystalDecisions.Shared.ParameterValues = parameterField2.CurrentValues
            p3.Value = tbxFechaRecepcionHasta.Value
            discreteValues2.Add(p3)
            parameterField2.ApplyCurrentValues(discreteValues2)

            Dim parameterField3 As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition
            parameterField3 = rep.DataDefinition.ParameterFields("@Programa_ini")
            Dim discreteValues3 As CrystalDecisions.Shared.ParameterValues = parameterField3.CurrentValues
            p4.Value = tbxNumeroProgramaDesde.Value
            discreteValues3.Add(p4)
            parameterField3.ApplyCurrentValues(discreteValues3)

            Dim parameterField4 As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition
            parameterField4 = rep.DataDefinition.ParameterFields("@Programa_fin")
            Dim discreteValues4 As CrystalDecisions.Shared.ParameterValues = parameterField4.CurrentValues
            p5.Value = tbxnumeroProgramaHasta.Value
            discreteValues4.Add(p5)
            parameterField4.ApplyCurrentValues(discreteValues4)

            Dim parameterField5 As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition
            parameterField5 = rep.DataDefinition.ParameterFields("@Estado")
            Dim discreteValues5 As CrystalDecisions.Shared.ParameterValues = parameterField5.CurrentValues
            ' Uses the same 0, 1 and 2 mapping for the radios as Genera_Grid, so the report and
            ' the grid select the same state.
            If RadioButton1.Checked = True Then
                p6.Value = 0
            End If
            If RadioButton2.Checked = True Then
                p6.Value = 1
            End If
            If RadioButton3.Checked = True Then
                p6.Value = 2
            End If

            discreteValues5.Add(p6)
            parameterField5.ApplyCurrentValues(discreteValues5)

            Dim parameterField7 As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition
            parameterField7 = rep.DataDefinition.ParameterFields("@guia")
            Dim discreteValues7 As CrystalDecisions.Shared.ParameterValues = parameterField7.CurrentValues
            ' The flag is passed as the text "1" or "0", as in the grid query.
            p7.Value = IIf(CheckBox1.Checked = True, "1", "0")
            discreteValues7.Add(p7)
            parameterField7.ApplyCurrentValues(discreteValues7)

            Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables = rep.Database.Tables
            'Recorremos las tablas del reporte y le Añadimos el LogOnInfo
            Dim myTable As CrystalDecisions.CrystalReports.Engine.Table
            For Each myTable In myTables
                ' The same crConnectionInfo object is reused for every table, so each branch must
                ' set DatabaseName itself. Only the table named sp_Registro_Sel;1 gets the other
                ' database, and all remaining tables go back to Evtanor.
                If myTable.Name = "sp_Registro_Sel;1" Then
                    crConnectionInfo.DatabaseName = "ALREMEX"
                    Dim myTableLogOnInfo As CrystalDecisions.Shared.TableLogOnInfo = myTable.LogOnInfo
                    myTableLogOnInfo.ConnectionInfo = crConnectionInfo
                    myTable.ApplyLogOnInfo(myTableLogOnInfo)
                Else
                    crConnectionInfo.DatabaseName = "Evtanor"
                    Dim myTableLogOnInfo As CrystalDecisions.Shared.TableLogOnInfo = myTable.LogOnInfo
                    myTableLogOnInfo.ConnectionInfo = crConnectionInfo
                    myTable.ApplyLogOnInfo(myTableLogOnInfo)
                End If
            Next

            With vi
                .Text = "Informe de Producción"
                .crvInforme.ReportSource = rep
                .crvInforme.DisplayToolbar = True
                ' Refresh is disabled and the parameter panel is hidden, so the viewer can show
                ' only the values applied above.
                .crvInforme.EnableRefresh = False
                .crvInforme.ShowCloseButton = False
                .crvInforme.ShowExportButton = True
                .crvInforme.ShowGotoPageButton = True
                .crvInforme.ShowPageNavigateButtons = True
                .crvInforme.ShowParameterPanelButton = False
                .crvInforme.ShowPrintButton = True
                .crvInforme.ShowRefreshButton = False
                .crvInforme.ShowTextSearchButton = True
                .crvInforme.ShowGroupTreeButton = False
                .crvInforme.ShowZoomButton = False
                .crvInforme.UseWaitCursor = False
                ' Opened non-modally, so Imprimir returns while the viewer stays open.
                .Show()

            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Problema en Reporte")
        End Try
    End Sub

    ''' <summary>
    ''' This handler serves CheckBox1 despite its name. Enter moves focus to the search button and
    ''' not to the next field, so the user can then press Enter again to run the search.
    ''' </summary>
    Private Sub RadioButton1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckBox1.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnBusqueda.Focus()
        End If
    End Sub

#End Region


End Class
