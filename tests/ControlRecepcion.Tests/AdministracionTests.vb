Imports System.Reflection
Imports Control_Recepcion

''' <summary>
''' Start and administration: the login dialog, the main window's items, users, privileges,
''' parameters and shifts, through CLS_BaseDatos and the controllers as the program joins them.
''' </summary>
Public Class AdministracionTests

    ''' <summary>Runs accion on the newest visible form of type T once the modal loop showing it runs.</summary>
    Friend Shared Sub AlMostrar(Of T As Form)(ByVal accion As Action(Of T))
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 Dim f As T = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(x) x.Visible)
                                 If f Is Nothing Then Exit Sub
                                 tmr.Stop()
                                 tmr.Dispose()
                                 accion(f)
                             End Sub
        tmr.Start()
    End Sub

    Private Shared Function Nombre() As String
        Return "U" & Guid.NewGuid.ToString("N").Substring(0, 9).ToUpper
    End Function

    Private Shared Sub Entrar(ByVal usuario As String, ByVal clave As String)
        clsParametros.Id_Usuario = 0
        AlMostrar(Of Frm_Login)(Sub(f)
                                    f.tbxUsuario.Text = usuario
                                    f.tbxContraseña.Text = clave
                                    f.btnAceptar.PerformClick()
                                End Sub)
        Dim cls As New Cls_Login
    End Sub

    ''' <summary>The main window after its Load, for the session user.</summary>
    Private Shared Function Principal() As frmPrincipal
        Dim frm As New frmPrincipal
        GetType(frmPrincipal).GetMethod("frmPrincipal_Load", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(frm, New Object() {frm, EventArgs.Empty})
        Return frm
    End Function

    <Fact>
    Public Sub LoginDelDialogoDejaEntrarAUnUsuarioDeLaBaseYAlAdministrador()
        Dim db = Bd.Datos()
        Dim usuario = Nombre()
        Dim id = db.InsUsuario(usuario, 2, New Cls_Utiles().GenerateHashMD5("CLAVE1"), "PRUEBA")
        Assert.True(id > 0)

        Entrar(usuario, "CLAVE1")
        Assert.Equal(id, clsParametros.Id_Usuario)
        Assert.Equal(usuario, clsParametros.str_NombreUsuario)
        Assert.Equal(1, clsParametros.Id_Menu)

        Entrar("Administrador", "ADMIN_PASSWORD_PLACEHOLDER")
        Assert.Equal(-1, clsParametros.Id_Usuario)
        Using frm = Principal()
            For Each mnuSeccion As ToolStripMenuItem In frm.mnsPrincipal.Items
                For Each mnuItem As ToolStripItem In mnuSeccion.DropDownItems
                    Assert.True(mnuItem.Enabled, mnuItem.Name)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub UsuarioSeCreaEditaBorraYReactiva()
        Dim db = Bd.Datos()
        Dim utl As New Cls_Utiles
        Dim usuario = Nombre()
        Dim id = db.InsUsuario(usuario, 2, utl.GenerateHashMD5("CLAVE1"), "PRUEBA")
        Dim fila = db.SelUsuario.Tables(0).Select("Id = " & id).Single
        Assert.Equal("CLAVE1", utl.DecryptTripleDES(fila("Contraseña")))
        Assert.Equal(id, db.UpdUsuario(usuario, id, utl.GenerateHashMD5("CLAVE2"), "OTRO NOMBRE"))
        Assert.Equal(id, CInt(db.SelLogin(usuario, utl.GenerateHashMD5("CLAVE2")).Tables(0).Rows(0)(0)))

        ' Wrong password, duplicate login, another user's login.
        Assert.Equal(0, db.SelLogin(usuario, utl.GenerateHashMD5("CLAVE1")).Tables(0).Rows.Count)
        Assert.Equal(-2, db.InsUsuario(usuario, 2, utl.GenerateHashMD5("X1234"), "X"))
        Dim otro = Nombre()
        Dim idOtro = db.InsUsuario(otro, 2, utl.GenerateHashMD5("X1234"), "X")
        Assert.Equal(-2, db.UpdUsuario(otro, id, utl.GenerateHashMD5("X1234"), "X"))

        ' Deleted by the administrator in the users screen: out of the list, cannot log in; its login offers re-activation (-1).
        Dim cls As New Cls_Mantenedor_Usuario(Recepcion.Dueno())
        Dim grilla As DataGridView = Recepcion.Control(cls, "dgrPrincipal")
        grilla.ClearSelection()
        grilla.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = id).Selected = True
        Dim eliminar As ToolStripButton = Planta.Campo(Ventana(cls), "btnEliminar")
        Assert.True(eliminar.Enabled)
        Responder(Sub() eliminar.PerformClick(), si:=True)
        Assert.Empty(db.SelUsuario.Tables(0).Select("Id = " & id))
        Assert.Equal(0, db.SelLogin(usuario, utl.GenerateHashMD5("CLAVE2")).Tables(0).Rows.Count)
        Assert.Equal(-1, db.InsUsuario(usuario, 2, utl.GenerateHashMD5("X1234"), "X"))
        Assert.Equal(-1, db.UpdUsuario(usuario, idOtro, utl.GenerateHashMD5("X1234"), "X"))
        db.UpdUsuarioActivo(usuario)
        Assert.Single(db.SelUsuario.Tables(0).Select("Id = " & id))
        Assert.Equal(1, db.SelLogin(usuario, utl.GenerateHashMD5("CLAVE2")).Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub PrivilegiosGrabadosHabilitanSoloSusItems()
        Dim db = Bd.Datos()
        Dim usuario = Nombre()
        Dim id = db.InsUsuario(usuario, 2, New Cls_Utiles().GenerateHashMD5("CLAVE1"), "PRUEBA")
        Dim intRegion = CInt(Control_Recepcion.My.Resources.msgValoresFormulario.Region)
        Dim intTurnos = CInt(Control_Recepcion.My.Resources.msgValoresFormulario.Turnos)

        ' The privilege dialog lists every form of the menu; ticking Access on the Maestro section
        ' ticks its forms, and Grabar stores them.
        AlMostrar(Of Frm_Mantenedor_Privilegio)(
            Sub(f)
                Dim row = f.dgrPrincipal.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = 200)
                Dim m = GetType(Frm_Mantenedor_Privilegio).GetMethod("dgrPrincipal_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                m.Invoke(f, New Object() {f.dgrPrincipal, New DataGridViewCellEventArgs(2, row.Index)})
                f.btnGrabar.PerformClick()
            End Sub)
        Dim cls As New Cls_Mantenedor_Privilegio(id, usuario, 1)

        Dim ds = db.Cargar_Previligio(id, 1)
        Assert.True(ds.Tables(0).Rows.Count > 40)
        Assert.True(CBool(ds.Tables(0).Select("Id = " & intRegion)(0)("Leer")))
        Assert.False(CBool(ds.Tables(0).Select("Id = " & intTurnos)(0)("Leer")))

        clsParametros.Id_Usuario = id
        clsParametros.Id_Menu = 1
        Try
            Dim drw = db.Cargar_Permiso(intRegion).Tables(0).Rows(0)
            Assert.True(CBool(drw("Leer")))
            Assert.False(CBool(drw("Escribir")))
            Assert.Equal(0, db.Cargar_Permiso(intTurnos).Tables(0).Rows.Count)
            Using frm = Principal()
                Assert.True(frm.mnuRegion.Enabled)
                Assert.True(frm.mnuProductos.Enabled)
                Assert.False(frm.mnuUsuarios.Enabled)
                Assert.False(frm.mnuTurno.Enabled)
                Assert.False(frm.mnuIngresoGuia.Enabled)
            End Using
        Finally
            Bd.Datos()
        End Try

        ' The administrator has every right on every form.
        Dim drwAdm = db.Cargar_Permiso(intTurnos).Tables(0).Rows(0)
        For Each col In {"Leer", "Escribir", "Modificar", "Eliminar"}
            Assert.True(CBool(drwAdm(col)), col)
        Next
    End Sub

    <Fact>
    Public Sub ParametrosSeGrabanDesdeSuPantallaYSeRecargan()
        Dim db = Bd.Datos()
        Dim drw = db.Cargar_Parametros.Tables(0).Rows(0)
        Dim decIva As Decimal = drw("Iva")
        Dim intCant As Integer = drw("CantidadDetGuia")
        Try
            Dim strLeido As String = ""
            AlMostrar(Of Frm_Mantenedor_Parametros)(Sub(f)
                                                        strLeido = f.tbxCantG.Text
                                                        f.tbxIva.Text = "21.5"
                                                        f.tbxCantG.Text = "17"
                                                        f.btnGrabar.PerformClick()
                                                    End Sub)
            Dim cls As New Cls_Mantenedor_Parametros(Control_Recepcion.My.Resources.msgValoresFormulario.Parametros)
            Assert.Equal(intCant.ToString, strLeido)
            drw = db.Cargar_Parametros.Tables(0).Rows(0)
            Assert.Equal(21.5D, CDec(drw("Iva")))
            Assert.Equal(17, CInt(drw("CantidadDetGuia")))
            Assert.Equal(17, clsParametros.CantDetGuia)
        Finally
            db.UpdParametros(intCant, decIva.ToString(Globalization.CultureInfo.InvariantCulture))
            clsParametros.Iva = decIva
            clsParametros.CantDetGuia = intCant
        End Try
    End Sub

    ''' <summary>The parameters as the shift screen builds them: '1900-01-01 HH:mm:ss' and the colour as a signed ARGB.</summary>
    Private Shared Function Turno(ByVal id As Integer, ByVal nombre As String, ByVal ini As String, ByVal fin As String,
                                  Optional ByVal color As Integer = -18751) As String()
        Return New String() {id, "'" & nombre & "'", "'1900-01-01 " & ini & "'", "'1900-01-01 " & fin & "'",
                             clsParametros.Id_Usuario.ToString, color}
    End Function

    <Fact>
    Public Sub TurnoSeAgregaModificaYBorraSinTraslaparHoras()
        Dim db = Bd.Datos()
        Dim noche = db.Seleccion("Turno", New String() {""}, -1).Tables(0).Select("Descripcion = 'Noche'")(0)
        Dim idNoche = CInt(noche("Id"))
        ' The seeded shifts cover the whole day: any new one overlaps (-1).
        Assert.Equal(-1, db.AgregarActualizarDatos("Turno", Turno(2, Nombre(), "06:00:00", "06:30:00"), 5, True))
        Try
            Assert.Equal(idNoche, db.AgregarActualizarDatos("Turno", Turno(idNoche, "Noche", "23:00:00", "06:00:00", noche("Color")), 5, False))
            Dim strNombre = Nombre()
            Dim id = db.AgregarActualizarDatos("Turno", Turno(2, strNombre, "06:00:00", "07:00:00"), 5, True)
            Assert.True(id > 0)
            Dim drw = db.Seleccion("Turno", New String() {""}, -1).Tables(0).Select("Id = " & id)(0)
            Assert.Equal(strNombre, drw("Descripcion"))
            Assert.Equal(-18751, CInt(drw(4)))
            Assert.Equal(New TimeSpan(6, 0, 0), CDate(drw("Hora_inicio")).TimeOfDay)
            Assert.Equal(0, db.AgregarActualizarDatos("Turno", Turno(2, strNombre, "06:40:00", "06:50:00"), 5, True))
            Assert.Equal(-1, db.AgregarActualizarDatos("Turno", Turno(id, strNombre, "05:00:00", "07:00:00"), 5, False))
            Assert.Equal(id, db.AgregarActualizarDatos("Turno", Turno(id, strNombre, "06:15:00", "07:00:00"), 5, False))
            Assert.True(db.DelTurno(id) > 0)
            Assert.Empty(db.Seleccion("Turno", New String() {""}, -1).Tables(0).Select("Id = " & id))
        Finally
            db.AgregarActualizarDatos("Turno", Turno(idNoche, "Noche", "23:00:00", "07:00:00", noche("Color")), 5, False)
        End Try
    End Sub

End Class
