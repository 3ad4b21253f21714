Imports System.Reflection
Imports System.Threading
Imports Control_Recepcion

''' <summary>
''' Every screen of the program opens as the program opens it: each item of the main window's menu,
''' then the helpers, dialogs, wait windows and report hosts the screens open.
''' </summary>
Public Class PantallasTests

    ''' <summary>
    ''' Runs the action and closes every window it opened, modal ones from inside their own loop. Each
    ''' window seen goes into vistas with the columns of its grids and the items of its lists; an
    ''' exception, a grid painted with a red cross, or a message box shown while opening (closing may
    ''' ask, e.g. whether to save) goes into fallas.
    ''' </summary>
    Private Shared Sub Abrir(ByVal paso As String, ByVal accion As Action, ByVal vistas As Dictionary(Of String, Dictionary(Of String, Integer)), ByVal fallas As List(Of String))
        Dim antes As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim abiertas As New List(Of Form)
        Dim cerradas As New List(Of Form)
        ' A window is closed through the message loop, so a message box it shows while closing is
        ' itself closed by the next tick.
        Dim cerrar = Sub(f As Form)
                         If cerradas.Contains(f) OrElse f.IsDisposed Then Return
                         If vistas.ContainsKey(f.GetType.Name) Then Revisar(paso, f, vistas(f.GetType.Name), fallas)
                         cerradas.Add(f)
                         f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                     End Sub
        Dim mirar = Sub()
                        For Each f As Form In Application.OpenForms.Cast(Of Form).Except(antes).Except(abiertas).ToList
                            abiertas.Add(f)
                            Dim texto = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                            If texto Is Nothing Then
                                vistas(f.GetType.Name) = New Dictionary(Of String, Integer)
                            ElseIf cerradas.Count = 0 Then
                                fallas.Add(paso & ": mensaje """ & CStr(texto.GetValue(f)) & """")
                            End If
                        Next
                        For Each f As Form In abiertas.Where(Function(x) x.Modal).ToList
                            cerrar(f)
                        Next
                    End Sub
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler reloj.Tick, Sub() mirar()
        Dim alPintar As ThreadExceptionEventHandler = Sub(s, e) fallas.Add(paso & ": " & e.Exception.Message)
        AddHandler Application.ThreadException, alPintar
        reloj.Start()
        Try
            accion()
            Esperar(400)
            mirar()
            For Each f As Form In abiertas.AsEnumerable.Reverse.ToList
                cerrar(f)
            Next
            Esperar(400)
        Catch ex As Exception
            fallas.Add(paso & ": " & ex.ToString)
        Finally
            reloj.Stop()
            RemoveHandler Application.ThreadException, alPintar
        End Try
        If Not abiertas.Any(Function(f) f.GetType.Name <> "MessageBoxForm") Then fallas.Add(paso & ": no abrió ninguna ventana")
        If abiertas.Any(Function(f) Not f.IsDisposed AndAlso f.Visible) Then fallas.Add(paso & ": quedó una ventana abierta")
    End Sub

    ''' <summary>A controller does all its work, showing its window, in its constructor.</summary>
    Private Shared Sub Crear(ByVal controlador As Object)
    End Sub

    Private Shared Sub Esperar(ByVal ms As Integer)
        Dim fin As Date = Now.AddMilliseconds(ms)
        While Now < fin
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Notes the columns of each grid and the items of each list of a window, and grids with rows that lack cells.</summary>
    Private Shared Sub Revisar(ByVal paso As String, ByVal c As Control, ByVal llenos As Dictionary(Of String, Integer), ByVal fallas As List(Of String))
        For Each h As Control In c.Controls
            If TypeOf h Is DataGridView Then
                Dim g = CType(h, DataGridView)
                llenos(g.Name) = g.Columns.Count
                If g.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells.Count <> g.Columns.Count) Then fallas.Add(paso & ": " & g.Name & " con filas sin todas sus celdas")
            ElseIf TypeOf h Is ComboBox Then
                llenos(h.Name) = CType(h, ComboBox).Items.Count
            End If
            Revisar(paso, h, llenos, fallas)
        Next
    End Sub

    <Fact>
    Public Sub CadaPantallaAbre()
        ' The session values Sub Main loads.
        Dim datos As CLS_BaseDatos = Bd.Datos()
        Dim parametros As DataRow = datos.Cargar_Parametros().Tables(0).Rows(0)
        clsParametros.Iva = parametros("Iva")
        clsParametros.CantDetGuia = parametros("CantidadDetGuia")
        datos.CargarTurno()
        Dim vistas As New Dictionary(Of String, Dictionary(Of String, Integer))
        Dim fallas As New List(Of String)
        Using principal As New frmPrincipal
            principal.Show()
            Esperar(200)
            For Each seccion As ToolStripMenuItem In principal.mnsPrincipal.Items
                For Each item As ToolStripMenuItem In seccion.DropDownItems.OfType(Of ToolStripMenuItem)().Where(Function(i) i.Name <> "mnuSalir").ToList
                    Abrir(item.Name, Sub() item.PerformClick(), vistas, fallas)
                Next
            Next
            ' What the screens open themselves.
            Abrir("AyudaCliente", Sub() Crear(New Cls_AyudaCliente(principal, 1)), vistas, fallas)
            Abrir("AyudaGuia", Sub() Crear(New Cls_AyudaGuia(principal, 1, 0)), vistas, fallas)
            Abrir("AyudaOrdenTrabajo", Sub() Crear(New Cls_AyudaOrdenTrabajo(principal, 1, 1)), vistas, fallas)
            Abrir("AyudaPrograma", Sub() Crear(New Cls_AyudaPrograma(principal)), vistas, fallas)
            Abrir("AyudaVendedor", Sub() Crear(New Cls_AyudaVendedor(principal)), vistas, fallas)
            Abrir("AyudaViga", Sub() Crear(New Cls_AyudaViga(0, 0, 0)), vistas, fallas)
            Abrir("AyudaControlProduccion", Sub() Crear(New Cls_AyudaControlProduccion(principal)), vistas, fallas)
            Abrir("Cliente", Sub() Crear(New Cls_Mantenedor_Clientes(True, 0)), vistas, fallas)
            Abrir("Producto", Sub() Crear(New Cls_Mantenedor_Productos(True, 0, "")), vistas, fallas)
            Abrir("Privilegio", Sub() Crear(New Cls_Mantenedor_Privilegio(1, "Administrador", 1)), vistas, fallas)
            Abrir("ControlProduccionAgregar", Sub() Crear(New Cls_Control_Produccion_Agregar(principal, "", 1, "01/01/2019", "")), vistas, fallas)
            Abrir("Login", Sub() Crear(New Cls_Login()), vistas, fallas)
            clsParametros.Id_Usuario = -1
            Abrir("ClientesTodos", Sub() Call New ayuClientesAll().ShowDialog(), vistas, fallas)
            Abrir("Espera", Sub() Call New FrmWait().Show(), vistas, fallas)
            Abrir("Espera2", Sub() Call New FrmWait2().Show(), vistas, fallas)
            Abrir("Espera3", Sub() Call New FrmWait3().Show(), vistas, fallas)
            Abrir("InformeCrystal", Sub()
                                        Dim f As New Frm_GenerarInformeProduccion
                                        f.Show()
                                        f.btnImprimir.PerformClick()
                                    End Sub, vistas, fallas)
            ' A report viewer shown over a filled table.
            Abrir("Reportes", Sub()
                                  Dim f As New frmReportes
                                  datos.InsVendedor("Vendedor " & Guid.NewGuid.ToString("N").Substring(0, 8), 2, 10000 + (Guid.NewGuid.GetHashCode And &HFFFFFF), 3)
                                  Assert.True(f.paVendedor_RptTableAdapter.Fill(f.dtsODBC.paVendedor_Rpt) > 0)
                                  f.rptVendedor.Visible = True
                                  f.Show()
                              End Sub, vistas, fallas)
        End Using
        Dim faltan = GetType(frmPrincipal).Assembly.GetTypes().Where(Function(t) GetType(Form).IsAssignableFrom(t) AndAlso t IsNot GetType(frmPrincipal)) _
            .Select(Function(t) t.Name).Except(vistas.Keys).ToList
        Assert.True(faltan.Count = 0, "no se abrieron: " & String.Join(", ", faltan))
        ' The screens written for their controllers show what the controller fills in.
        For Each pantalla In {"Frm_Ingreso_Facturacion", "Frm_Ingreso_ProcGuia", "Frm_Ingreso_ProcGuiaDet", "Frm_Control_Produccion"}
            Assert.True(vistas(pantalla)("dtgPrincipal") > 0, pantalla)
        Next
        Assert.True(vistas("Frm_Control_Produccion")("ddlTurno") > 0)
        Assert.True(fallas.Count = 0, String.Join(vbLf, fallas))
    End Sub

End Class
