Imports Control_Recepcion.clsParametros

Public Class Cls_Login
    Private WithEvents objform As Frm_Login = New Frm_Login
    Private clsBaseDatos As CLS_BaseDatos = New CLS_BaseDatos
    Private clsUtiles As Cls_Utiles = New Cls_Utiles
    Private _nombre_actual As String
    Private Estado_formulario As Integer
    ''' <summary>
    ''' Counts failed credential lookups for this instance and is never reset, so failures add up
    ''' across attempts until the third one closes the application.
    ''' </summary>
    Private intCantidadVeces As Integer = 0
    Public Enum ColGrid
        Id = 0
        menu = 1
    End Enum


    Public Sub New()

        ' ShowDialog blocks, so the constructor returns only after a handler sets the form's
        ' DialogResult or the application exits; callers then read the outcome from Id_Usuario,
        ' str_NombreUsuario and Id_Menu.
        Me.objform.ShowDialog()

    End Sub

    Private Sub evtCancelar() Handles objform.evtCancelar
        With objform
            ' Leaves the user id at 0 before exiting.
            Id_Usuario = 0
            Application.Exit()
        End With
    End Sub


    Private Sub evtValidar() Handles objform.evtValidar
        With objform

            Try
                ' These fixed credentials are compared without trimming and skip the database;
                ' only Id_Usuario is set (to -1), so str_NombreUsuario and Id_Menu keep their
                ' previous values.
                If .tbxUsuario.Text = "Administrador" And .tbxContraseña.Text = "ADMIN_PASSWORD_PLACEHOLDER" Then
                    Id_Usuario = -1
                    .DialogResult = System.Windows.Forms.DialogResult.OK
                Else

                    Dim ds As DataSet = New DataSet
                    ' Only the trimmed password's hash is sent to SelLogin, together with the
                    ' trimmed user name.
                    Dim contraseña As String = clsUtiles.GenerateHashMD5(.tbxContraseña.Text.Trim)
                    ds = clsBaseDatos.SelLogin(.tbxUsuario.Text.Trim, contraseña)
                    ' A Nothing result is treated as a failed query: an error message shows and
                    ' the failure counter does not grow.
                    If Not ds Is Nothing Then
                        If ds.Tables(0).Rows.Count > 0 Then
                            ' Column 0 holds the user id and column 1 the menu id; if several rows
                            ' match, each overwrites the last, so the final row wins.
                            For Each mDataRow As DataRow In ds.Tables(0).Rows
                                Id_Usuario = CInt(mDataRow(0))
                                str_NombreUsuario = (.tbxUsuario.Text.Trim)
                                Id_Menu = CInt(mDataRow(1))
                                .DialogResult = System.Windows.Forms.DialogResult.OK
                            Next

                        Else
                            Id_Usuario = 0
                            MsgBox(My.Resources.Mensajes.MsgUsuario, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                            .tbxUsuario.Focus()
                            intCantidadVeces += 1
                            ' Example: two earlier wrong logins leave the count at 1 and 2, and
                            ' this third one makes it 3 and exits.
                            If intCantidadVeces = 3 Then
                                Application.Exit()
                            End If
                        End If
                    Else
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    End If

                End If

            Catch ex As Exception
                ' Errors such as a non-numeric column in CInt are only shown; the dialog stays
                ' open for another try.
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With

    End Sub



End Class
