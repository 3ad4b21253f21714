Imports System.Reflection
Imports Control_Recepcion

''' <summary>
''' Start and administration: the login dialog, the main window's items, users, privileges,
''' parameters and shifts, through CLS_BaseDatos and the controllers as the program joins them.
''' </summary>
Public Class AdministracionTests

    ''' <summary>Runs accion on the newest visible form of type T once the modal loop showing it runs.</summary>
    Friend Shared Sub AlMostrar(Of T As Form)(ByVal accion As Action(Of T))
        ' Polls every 50 ms with a WinForms timer, whose ticks also run inside the modal loop of
        ' ShowDialog, so accion reaches a dialog that blocks the caller. Until a visible T exists
        ' the tick returns and polling goes on. The timer is stopped and disposed before accion
        ' runs, so accion runs once even if it opens further loops.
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

    Friend Shared Function Nombre() As String
        ' "U" plus nine upper-case hex digits makes a fresh ten-character login per call, so tests
        ' on the shared database never hit the duplicate-login result (-2).
        Return "U" & Guid.NewGuid.ToString("N").Substring(0, 9).ToUpper
    End Function

    Private Shared Sub Entrar(ByVal usuario As String, ByVal clave As String)
        ' Zeroed first so the later assertions show that this login, not an earlier one, set the
        ' session user.
        clsParametros.Id_Usuario = 0
        ' The handler is armed before Cls_Login is built because the timer only ticks inside a
        ' message loop; the login dialog is expected to run that loop during the construction
        ' below.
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
        ' The private Load handler is called by reflection with the form as sender, without
        ' showing the form, so the menu items' Enabled state reflects the session user's rights.
        GetType(frmPrincipal).GetMethod("frmPrincipal_Load", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(frm, New Object() {frm, EventArgs.Empty})
        Return frm
    End Function

    <Fact>
    Public Sub LoginDelDialogoDejaEntrarAUnUsuarioDeLaBaseYAlAdministrador()
        Dim db = Bd.Datos()
        Dim usuario = Nombre()
        ' The password goes in as produced by GenerateHashMD5, the same form SelLogin is later
        ' queried with.
        Dim id = db.InsUsuario(usuario, 2, New Cls_Utiles().GenerateHashMD5("CLAVE1"), "PRUEBA")
        Assert.True(id > 0)

        Entrar(usuario, "CLAVE1")
        Assert.Equal(id, clsParametros.Id_Usuario)
        Assert.Equal(usuario, clsParametros.str_NombreUsuario)
        ' A user logged in through the dialog is expected on menu 1.
        Assert.Equal(1, clsParametros.Id_Menu)

        Entrar("Administrador", "ADMIN_PASSWORD_PLACEHOLDER")
        ' The administrator's session Id is -1, the same value Bd.Datos sets.
        Assert.Equal(-1, clsParametros.Id_Usuario)
        Using frm = Principal()
            For Each mnuSeccion As ToolStripMenuItem In frm.mnsPrincipal.Items
                For Each mnuItem As ToolStripItem In mnuSeccion.DropDownItems
                    ' The item name is the failure message, so a disabled item is named in the
                    ' report.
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
        ' The stored password decrypts back to the plain text, so the value GenerateHashMD5
        ' produced is reversible by DecryptTripleDES.
        Assert.Equal("CLAVE1", utl.DecryptTripleDES(fila("Contraseña")))
        Assert.Equal(id, db.UpdUsuario(usuario, id, utl.GenerateHashMD5("CLAVE2"), "OTRO NOMBRE"))
        ' SelLogin returns the user's Id in the first cell of its first row.
        Assert.Equal(id, CInt(db.SelLogin(usuario, utl.GenerateHashMD5("CLAVE2")).Tables(0).Rows(0)(0)))

        ' Wrong password, duplicate login, another user's login.
        Assert.Equal(0, db.SelLogin(usuario, utl.GenerateHashMD5("CLAVE1")).Tables(0).Rows.Count)
        ' Inserting an existing login returns -2.
        Assert.Equal(-2, db.InsUsuario(usuario, 2, utl.GenerateHashMD5("X1234"), "X"))
        Dim otro = Nombre()
        Dim idOtro = db.InsUsuario(otro, 2, utl.GenerateHashMD5("X1234"), "X")
        ' Giving user id the login that already belongs to otro also returns -2.
        Assert.Equal(-2, db.UpdUsuario(otro, id, utl.GenerateHashMD5("X1234"), "X"))

        ' Deleted by the administrator in the users screen: out of the list, cannot log in; its login offers re-activation (-1).
        Dim cls As New Cls_Mantenedor_Usuario(Recepcion.Dueno())
        Dim grilla As DataGridView = Recepcion.Control(cls, "dgrPrincipal")
        ' Edited in the screen (double-click): only the name is changed; the password it shows is saved again.
        Dim filaGrilla = grilla.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = id)
        GetType(Frm_Mantenedor_Usuario).GetMethod("dgrPrincipal_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(Ventana(cls), New Object() {grilla, New DataGridViewCellEventArgs(1, filaGrilla.Index)})
        Recepcion.Control(cls, "tbxNombre").Text = "EDITADO"
        Responder(Sub() CType(Recepcion.Control(cls, "btnGrabar"), Button).PerformClick())
        Assert.Equal("EDITADO", db.SelUsuario.Tables(0).Select("Id = " & id).Single()("Nombre"))
        Assert.Equal(1, db.SelLogin(usuario, utl.GenerateHashMD5("CLAVE2")).Tables(0).Rows.Count)
        grilla.ClearSelection()
        grilla.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = id).Selected = True
        Dim eliminar As ToolStripButton = Planta.Campo(Ventana(cls), "btnEliminar")
        Assert.True(eliminar.Enabled)
        ' si answers Yes to the delete confirmation; Responder would otherwise press No.
        Responder(Sub() eliminar.PerformClick(), si:=True)
        Assert.Empty(db.SelUsuario.Tables(0).Select("Id = " & id))
        Assert.Equal(0, db.SelLogin(usuario, utl.GenerateHashMD5("CLAVE2")).Tables(0).Rows.Count)
        ' Once the user is deleted, both insert and rename with its login return -1 instead of -2.
        Assert.Equal(-1, db.InsUsuario(usuario, 2, utl.GenerateHashMD5("X1234"), "X"))
        Assert.Equal(-1, db.UpdUsuario(usuario, idOtro, utl.GenerateHashMD5("X1234"), "X"))
        db.UpdUsuarioActivo(usuario)
        ' Reactivation brings back the same Id with the CLAVE2 password, so the delete kept the
        ' row.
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

        ' A right the user holds on another menu (2) outlives the save of menu 1.
        db.InsPrivilegio(id, intTurnos, True, False, False, False, 2)
        ' A lambda so each call counts the rows afresh on the program's own ODBC connection.
        Dim otroMenu = Function() New Odbc.OdbcCommand("SELECT COUNT(*) FROM TBL_PRIVILEGIO WHERE Id_Menu = 2 AND Id_Usuario = " & id, modGlobal.clsCarga.sqlConexion).ExecuteScalar()

        ' The privilege dialog lists every form of the menu; ticking Access on the Maestro section
        ' ticks its forms, and Grabar stores them.
        AlMostrar(Of Frm_Mantenedor_Privilegio)(
            Sub(f)
                ' The Maestro row (Id 200); column 2 is its Access tick.
                Dim row = f.dgrPrincipal.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = 200)
                Dim m = GetType(Frm_Mantenedor_Privilegio).GetMethod("dgrPrincipal_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                m.Invoke(f, New Object() {f.dgrPrincipal, New DataGridViewCellEventArgs(2, row.Index)})
                f.btnGrabar.PerformClick()
            End Sub)
        ' The dialog opens while this controller is built, for menu 1; the handler above ticks and
        ' saves inside its modal loop.
        Dim cls As New Cls_Mantenedor_Privilegio(id, usuario, 1)
        ' Still one row: saving menu 1 did not touch menu 2's right.
        Assert.Equal(1, CInt(otroMenu()))

        Dim ds = db.Cargar_Previligio(id, 1)
        Assert.True(ds.Tables(0).Rows.Count > 40)
        Assert.True(CBool(ds.Tables(0).Select("Id = " & intRegion)(0)("Leer")))
        ' Region got Leer through the Maestro tick; Turnos did not, since its right is only on
        ' menu 2.
        Assert.False(CBool(ds.Tables(0).Select("Id = " & intTurnos)(0)("Leer")))

        clsParametros.Id_Usuario = id
        clsParametros.Id_Menu = 1
        Try
            Dim drw = db.Cargar_Permiso(intRegion).Tables(0).Rows(0)
            Assert.True(CBool(drw("Leer")))
            Assert.False(CBool(drw("Escribir")))
            ' No row for Turnos because Cargar_Permiso looks at the session menu (1), not menu 2.
            Assert.Equal(0, db.Cargar_Permiso(intTurnos).Tables(0).Rows.Count)
            Using frm = Principal()
                Assert.True(frm.mnuRegion.Enabled)
                Assert.True(frm.mnuProductos.Enabled)
                Assert.False(frm.mnuUsuarios.Enabled)
                Assert.False(frm.mnuTurno.Enabled)
                Assert.False(frm.mnuIngresoGuia.Enabled)
            End Using
        Finally
            ' Bd.Datos resets the session user to -1 even on failure, so later tests and the check
            ' below run as administrator.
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
        ' Original values kept so the Finally block can restore the shared database.
        Dim decIva As Decimal = drw("Iva")
        Dim intCant As Integer = drw("CantidadDetGuia")
        Try
            Dim strLeido As String = ""
            AlMostrar(Of Frm_Mantenedor_Parametros)(Sub(f)
                                                        ' Read before typing, so strLeido proves the screen
                                                        ' loaded the stored quantity.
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
            ' The Shared session value is reloaded after the save, not only the table.
            Assert.Equal(17, clsParametros.CantDetGuia)
        Finally
            ' The invariant culture writes the decimal with a point whatever the machine's
            ' culture; the Shared values are restored too because the tests share them.
            db.UpdParametros(intCant, decIva.ToString(Globalization.CultureInfo.InvariantCulture))
            clsParametros.Iva = decIva
            clsParametros.CantDetGuia = intCant
        End Try
    End Sub

    ''' <summary>
    ''' The shift screen as the menu opens it: name and times typed, Grabar, messages answered. The seeded
    ''' shifts cover the day, so 'Noche' is shortened (double-click, new end, Grabar) to make room; a new
    ''' shift with its colour is added, a duplicate name and an overlapping change are refused, a change is
    ''' saved and the row is deleted (selected, Eliminar, Yes).
    ''' </summary>
    <Fact>
    Public Sub TurnoSeAgregaModificaYBorraSinTraslaparHoras()
        Dim db = Bd.Datos()
        ' A lambda so each call reloads the shift table from the database.
        Dim turnos = Function() db.Seleccion("Turno", New String() {""}, -1).Tables(0)
        ' Noche's row is kept to restore its Id and colour in the Finally block.
        Dim noche = turnos().Select("Descripcion = 'Noche'")(0)
        Dim strNombre = Nombre()
        Dim cls As New Cls_Mantenedor_Turno(Dueno())
        Dim frm = Ventana(cls)
        Dim grilla As DataGridView = Control(cls, "dgrPrincipal")
        ' Single fails when no row or several rows carry the name.
        Dim fila = Function(n As String) grilla.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(Cls_Mantenedor_Turno.ColGrid.Descripcion).Value) = n).Index
        Dim editar = Sub(n As String) GetType(Frm_Mantenedor_Turno).GetMethod("dgrPrincipal_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
                         .Invoke(frm, New Object() {grilla, New DataGridViewCellEventArgs(Cls_Mantenedor_Turno.ColGrid.Descripcion, fila(n))})
        Dim grabar = Function(n As String, ini As String, fin As String)
                         Control(cls, "tbxNombre").Text = n
                         Control(cls, "mtbHoraInicio").Text = ini
                         Control(cls, "mtbHoraTermino").Text = fin
                         ' Returns the message texts the save shows, to compare with solapa or
                         ' hecho.
                         Return Responder(Sub() CType(Control(cls, "btnGrabar"), Button).PerformClick())
                     End Function
        Dim solapa As String() = {"La hora no corresponde al horario de un turno."}
        Dim hecho As String() = {"La operación se realizó correctamente."}

        ' Before Noche is shortened, the seeded shifts cover the day, so even half an hour at
        ' 06:00 overlaps; this runs outside the Try because nothing was saved yet.
        Assert.Equal(solapa, grabar(strNombre, "06:00:00", "06:30:00"))
        Try
            editar("Noche")
            Assert.Equal("23:00:00", Control(cls, "mtbHoraInicio").Text)
            ' Hour 24 is midnight.
            Assert.Equal(hecho, grabar("Noche", "23:00:00", "24:00:00"))
            editar("Noche")
            ' Noche now ends at 06:00, leaving 06:00 to 07:00 free for the new shift.
            Assert.Equal(hecho, grabar("Noche", "23:00:00", "06:00:00"))
            ' The colour the F4 colour dialog leaves in the box.
            Control(cls, "tbxColor").BackColor = System.Drawing.Color.LightPink
            ' The new shift fills the freed hour exactly, from Noche's end at 06:00 to 07:00.
            Assert.Equal(hecho, grabar(strNombre, "06:00:00", "07:00:00"))
            Dim drw = turnos().Select("Descripcion = '" & strNombre & "'").Single
            ' The colour is stored as the ARGB integer of the box's BackColor.
            Assert.Equal(System.Drawing.Color.LightPink.ToArgb, CInt(drw("Color")))
            Assert.Equal(New TimeSpan(6, 0, 0), CDate(drw("Hora_inicio")).TimeOfDay)
            Assert.Equal(New TimeSpan(6, 0, 0), CDate(grilla(Cls_Mantenedor_Turno.ColGrid.Hora_Inicio, fila(strNombre)).Value).TimeOfDay)
            ' Saving the same name without editing a row inserts again, and the duplicate name is
            ' refused with the generic failure.
            Assert.Equal({"La operación no se pudo realizar."}, grabar(strNombre, "06:40:00", "06:50:00"))
            editar(strNombre)
            ' Moving the start to 05:00 would overlap Noche, which ends at 06:00.
            Assert.Equal(solapa, grabar(strNombre, "05:00:00", "07:00:00"))
            editar(strNombre)
            Assert.Equal(hecho, grabar(strNombre, "06:15:00", "07:00:00"))
            ' Reloaded by Id because the row was edited in place.
            drw = turnos().Select("Id = " & drw("Id")).Single
            Assert.Equal(New TimeSpan(6, 15, 0), CDate(drw("Hora_inicio")).TimeOfDay)

            grilla.ClearSelection()
            grilla.Rows(fila(strNombre)).Selected = True
            Assert.Equal({"¿Está seguro de que desea eliminar los registros seleccionados?"},
                         Responder(Sub() CType(Planta.Campo(frm, "btnEliminar"), ToolStripButton).PerformClick(), si:=True))
            Assert.Empty(turnos().Select("Id = " & drw("Id")))
            Assert.DoesNotContain(grilla.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(Cls_Mantenedor_Turno.ColGrid.Descripcion).Value) = strNombre)
        Finally
            ' Any row with the test's name is deleted, in case a failure left it behind.
            For Each r As DataRow In turnos().Select("Descripcion = '" & strNombre & "'")
                db.DelTurno(r("Id"))
            Next
            ' Restores Noche to its seeded 23:00 to 07:00 with its original Id and colour.
            db.AgregarActualizarDatos("Turno", New String() {noche("Id"), "'Noche'", "'1900-01-01 23:00:00'", "'1900-01-01 07:00:00'",
                                                             clsParametros.Id_Usuario.ToString, noche("Color")}, 5, False)
        End Try
    End Sub

End Class
