''' <summary>
''' Edits one user's read, write, modify and delete rights over the screens of a chosen menu,
''' driving a Frm_Mantenedor_Privilegio dialog and reading and writing through CLS_BaseDatos. The
''' constructor builds the grid columns, applies the permissions loaded for the privilege screen to
''' the save buttons, fills the menu list and the grid, then shows the dialog modally, so everything
''' after that runs in handlers of the form's events. Grid cells are addressed by ColGrid positions,
''' which hold only because ConfigurarGrilla adds columns in that same order. Editing a right on a
''' heading row whose Id is a multiple of 100 sets it for the whole group below, and saving replaces
''' the user's stored rights for the selected menu with the ticked grid lines.
''' </summary>
Public Class Cls_Mantenedor_Privilegio

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below receive the form's evtGrabar, evtCancelar,
    ''' evtEditar, evtMarcar and evtRefrecarGrilla events.
    ''' </summary>
    Private WithEvents objform As Frm_Mantenedor_Privilegio
    Private clsBaseDatos As CLS_BaseDatos

    Public Enum bolEstado As Integer
        Nuevo = -1
        Modificar = 0
    End Enum

    ''' <summary>
    ''' Positions match the order in which ConfigurarGrilla adds columns (Id 0 through ELIMINAR 5),
    ''' so reordering either one misroutes every grid read and write.
    ''' </summary>
    Public Enum ColGrid As Integer
        Id
        NOMBRE
        LEER
        ESCRIBIR
        MODIFICAR
        ELIMINAR
    End Enum

    Public Enum Menu As Integer
        Archivo = 100
        Maestro = 200
    End Enum


    Public Sub New(ByVal Id_Usuario As Integer, ByVal NombreUsuario As String, ByVal Id_menu As Integer)

        objform = New Frm_Mantenedor_Privilegio
        clsBaseDatos = New CLS_BaseDatos()

        With objform
            ' Columns must exist before CargarPrivilegio binds data, and tbxId must be filled
            ' before that call because it reads the user Id back from the box.
            ConfigurarGrilla()

            .tbxId.Text = Id_Usuario.ToString
            PermisoPrivilegio(CInt(My.Resources.msgValoresFormulario.Privilegio))
            .tbxNombre.Text = NombreUsuario
            ' CargarMenu selects Id_menu in the list and CargarPrivilegio loads the same Id, so
            ' list and grid start on the same menu.
            CargarMenu(Id_menu)
            CargarPrivilegio(Id_menu)
            ' ShowDialog blocks until the form closes, so the constructor returns only after the
            ' user leaves the dialog.
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Deletes the user's stored privileges of the selected menu, then inserts one row per grid line
    ''' that has at least one right ticked. Lines with nothing ticked are not stored.
    ''' </summary>
    Private Sub evtGrabar() Handles objform.evtGrabar
        Dim intExito, intE, intC As Integer

        With objform

            ' Both save buttons stay disabled during the write and are re-enabled at the end
            ' whether it succeeded or failed.
            .btnGrabar.Enabled = False
            .btnGuardar.Enabled = False

            Try

                ' The delete runs first; if an insert later throws, control goes to the Catch and
                ' rows already removed or inserted are not put back by this method.
                intExito = clsBaseDatos.DelPrivilegio(CInt(.tbxId.Text.Trim), CInt(.ddlMenu.SelectedValue))


                For intC = 0 To .dgrPrincipal.RowCount - 1
                    If .dgrPrincipal(ColGrid.ELIMINAR, intC).Value = True Or .dgrPrincipal(ColGrid.ESCRIBIR, intC).Value = True Or objform.dgrPrincipal(ColGrid.LEER, intC).Value = True Or .dgrPrincipal(ColGrid.MODIFICAR, intC).Value = True Then

                        intE = clsBaseDatos.InsPrivilegio(CInt(.tbxId.Text), CInt(.dgrPrincipal(ColGrid.Id, intC).Value), CBool(.dgrPrincipal(ColGrid.LEER, intC).Value),
                                                    CBool(.dgrPrincipal(ColGrid.ESCRIBIR, intC).Value), CBool(.dgrPrincipal(ColGrid.MODIFICAR, intC).Value), CBool(.dgrPrincipal(ColGrid.ELIMINAR, intC).Value), CInt(.ddlMenu.SelectedValue))
                    End If
                Next
                ' Setting DialogResult closes the modal form, which ends ShowDialog in the
                ' constructor.
                .DialogResult = DialogResult.OK
            Catch ex As Exception
                .staLabel.Text = My.Resources.Mensajes.msgListo
                .btnGrabar.DialogResult = Windows.Forms.DialogResult.None
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try


            .btnGrabar.Enabled = True
            .btnGuardar.Enabled = True


        End With
    End Sub


    Private Sub evtCancelar() Handles objform.evtCancelar


        With objform

            ' Closing ends ShowDialog without writing anything, so unsaved ticks are dropped.
            .Close()

        End With

    End Sub

    Private Sub evtEditar(ByVal col As Integer, ByVal row As Integer) Handles objform.evtEditar

        With objform
            Dim intPadre, intI As Integer
            Dim bolActivado As Boolean
            ' A row of -1 is ignored, as are columns other than the four rights.
            If Not row = -1 Then

                If col = ColGrid.ELIMINAR Or col = ColGrid.ESCRIBIR Or col = ColGrid.LEER Or col = ColGrid.MODIFICAR Then

                    ' A heading row's group covers Ids below its Id plus 100: for Id 200, intPadre
                    ' is 300, so rows 200, 201 and 250 change and the first row with Id 300 or
                    ' more ends the loop. This relies on the grid being ordered by Id ascending.
                    intPadre = .dgrPrincipal(ColGrid.Id, row).Value + 100
                    ' The value read here is the state before this edit; every row of the group is
                    ' set to its opposite, so a mixed group becomes uniform.
                    bolActivado = CBool(.dgrPrincipal(col, row).Value)

                    For intI = row To (((.dgrPrincipal.RowCount) - 1))

                        ' Tests the edited row, not intI, so the branch taken is the same on every
                        ' pass.
                        If .dgrPrincipal(ColGrid.Id, row).Value Mod 100 = 0 Then


                            If .dgrPrincipal(ColGrid.Id, intI).Value < intPadre Then
                                If Not bolActivado Then
                                    .dgrPrincipal(col, intI).Value = True
                                Else
                                    .dgrPrincipal(col, intI).Value = False
                                End If
                            Else
                                Exit For
                            End If

                        Else
                            ' A row whose Id is not a multiple of 100 only inverts its own cell
                            ' and leaves after one pass.
                            If .dgrPrincipal(col, row).Value = True Then
                                .dgrPrincipal(col, row).Value = False
                            Else
                                .dgrPrincipal(col, row).Value = True
                            End If

                            Exit For
                        End If

                    Next

                End If
            End If


        End With

    End Sub

    Private Sub evtMarcar(ByVal bolMarcar As Boolean) Handles objform.evtMarcar
        With objform
            Dim intI As Integer

            ' Sets all four rights on every line to bolMarcar; nothing is stored until evtGrabar
            ' runs.
            For intI = 0 To .dgrPrincipal.RowCount - 1

                .dgrPrincipal(ColGrid.ELIMINAR, intI).Value = bolMarcar

                .dgrPrincipal(ColGrid.ESCRIBIR, intI).Value = bolMarcar

                .dgrPrincipal(ColGrid.LEER, intI).Value = bolMarcar

                .dgrPrincipal(ColGrid.MODIFICAR, intI).Value = bolMarcar

            Next

        End With
    End Sub

    Private Sub evtRefrecarGrilla() Handles objform.evtRefrecarGrilla

        ' Reloads for whatever menu the list now shows, keeping the user Id from tbxId.
        CargarPrivilegio(CInt(objform.ddlMenu.SelectedValue))

    End Sub

    Private Sub CargarPrivilegio(ByVal Id_menu As Integer)

        Dim dtsPrivilegio As DataSet
        Dim intC As Integer
        With objform

            Try

                dtsPrivilegio = New DataSet

                ' Rows come for the user in tbxId and the given menu; the grid columns pick up
                ' fields by the DataPropertyName set in ConfigurarGrilla.
                dtsPrivilegio = clsBaseDatos.Cargar_Previligio(CInt(.tbxId.Text.Trim), Id_menu)

                If Not dtsPrivilegio Is Nothing Then
                    ' With or without rows the grid ends bound to the first table, so an empty
                    ' result shows an empty grid instead of the previous menu's lines; the loop
                    ' rebinds the same table once per row.
                    If dtsPrivilegio.Tables(0).Rows.Count > 0 Then
                        intC = 0
                        For Each odtwFila As DataRow In dtsPrivilegio.Tables(0).Rows

                            .dgrPrincipal.DataSource = dtsPrivilegio.Tables(0)

                        Next

                    Else

                        .dgrPrincipal.DataSource = dtsPrivilegio.Tables(0)
                    End If

                Else
                    ' A Nothing result gives a generic error, while an exception below shows its
                    ' own message.
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    Private Sub ConfigurarGrilla()
        With objform

            Try

                ' Hidden column that keeps each line's Id for the grouping in evtEditar and for
                ' InsPrivilegio.
                .dgrPrincipal.Columns.Add(New DataGridViewTextBoxColumn() _
                With {.DataPropertyName = "Id",
                .HeaderText = "Id",
                .Width = 80,
                .Visible = False})

                .dgrPrincipal.Columns.Add(New DataGridViewTextBoxColumn() _
                With {.DataPropertyName = "NOMBRE",
                .HeaderText = "Formulario",
                .Width = 100,
                .ReadOnly = True,
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill,
                .Visible = True})

                ' Bound to the Leer field though headed Acceso; the four check columns are
                ' editable while the name column is read-only.
                .dgrPrincipal.Columns.Add(New DataGridViewCheckBoxColumn() _
                With {.DataPropertyName = "Leer",
                .HeaderText = "Acceso",
                .Width = 40,
                .ReadOnly = False,
                .Visible = True})


                .dgrPrincipal.Columns.Add(New DataGridViewCheckBoxColumn() _
                With {.DataPropertyName = "ESCRIBIR",
                .HeaderText = "Escribir",
                .Width = 60,
                .ReadOnly = False,
                .Visible = True})

                .dgrPrincipal.Columns.Add(New DataGridViewCheckBoxColumn() _
                With {.DataPropertyName = "MODIFICAR",
                .HeaderText = "Modificar",
                .Width = 60,
                .ReadOnly = False,
                .Visible = True})

                .dgrPrincipal.Columns.Add(New DataGridViewCheckBoxColumn() _
                With {.DataPropertyName = "Eliminar",
                .HeaderText = "Eliminar",
                .Width = 60,
                .ReadOnly = False,
                .Visible = True})

            Catch ex As Exception

            End Try
        End With
    End Sub

    Private Sub PermisoPrivilegio(ByVal intMenu As Integer)

        With objform

            Dim dtsPrivilegio As New DataSet

            ' Not inside a Try, so a failure here propagates out of the constructor before the
            ' dialog is shown.
            dtsPrivilegio = clsBaseDatos.Cargar_Permiso(intMenu)

            If Not dtsPrivilegio Is Nothing Then
                If dtsPrivilegio.Tables(0).Rows.Count > 0 Then

                    ' With several rows, the last row's Modificar value decides both buttons.
                    For Each dtwFila As DataRow In dtsPrivilegio.Tables(0).Rows
                        .btnGuardar.Enabled = CBool(dtwFila.Item("Modificar"))
                        .btnGrabar.Enabled = CBool(dtwFila.Item("Modificar"))
                    Next

                ElseIf Not clsParametros.Id_Usuario = -1 Then
                    ' With no rows the buttons are disabled unless clsParametros.Id_Usuario is -1,
                    ' in which case they keep their designer state; a Nothing result changes
                    ' nothing.
                    .btnGuardar.Enabled = False
                    .btnGrabar.Enabled = False

                End If
            End If
        End With
    End Sub

    Private Sub CargarMenu(ByVal Id_menu As Integer)

        Dim dtsPrivilegio As DataSet

        With objform

            Try

                dtsPrivilegio = New DataSet

                dtsPrivilegio = clsBaseDatos.SelMenu()

                If Not dtsPrivilegio Is Nothing Then
                    If dtsPrivilegio.Tables(0).Rows.Count > 0 Then
                        For Each odtwFila As DataRow In dtsPrivilegio.Tables(0).Rows

                            ' SelectedValue is set after binding so Id_menu can match a list
                            ' value; the loop repeats both steps once per row with the same table.
                            .ddlMenu.DataSource = dtsPrivilegio.Tables(0)
                            .ddlMenu.SelectedValue = Id_menu

                        Next

                    Else

                        ' An empty table is still bound, leaving nothing selected.
                        .ddlMenu.DataSource = dtsPrivilegio.Tables(0)
                    End If

                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                End If
            Catch ex As Exception
                ' Any exception shows the generic message rather than its text, unlike
                ' CargarPrivilegio.
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try

        End With
    End Sub
End Class
