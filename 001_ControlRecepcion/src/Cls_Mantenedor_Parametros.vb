''' <summary>
''' Loads and edits two shared settings, the VAT rate and a guide detail quantity, through a modal
''' dialog. Constructing the class does all the work: it sets the save button from the user's
''' permission row, fills the two text boxes from the database, then blocks in ShowDialog until the
''' dialog closes. When the form raises evtGrabar, the handler checks that both boxes are filled and
''' writes them with UpdParametros. Only when that call returns a positive result does it copy the
''' values into clsParametros and close the dialog with OK.
''' </summary>
Public Class Cls_Mantenedor_Parametros
    ''' <summary>
    ''' WithEvents lets evtGrabar below handle the form's save event; one form instance is created
    ''' with this object and used for its whole life.
    ''' </summary>
    Private WithEvents objform As New Frm_Mantenedor_Parametros
    Dim clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles

    Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum

    Private bolEstado_Nuevo As Boolean
    Public Property Estado_Form() As Boolean
        Get
            Return bolEstado_Nuevo
        End Get
        Set(ByVal Value As Boolean)
            bolEstado_Nuevo = Value
        End Set
    End Property

    Dim intId_Producto As Integer
    Public Property Id_Cliente() As Integer
        Get
            Return intId_Cliente
        End Get
        Set(ByVal Value As Integer)
            intId_Cliente = Value
        End Set
    End Property

    Dim intId_Cliente As Integer
    Public Property Id_Producto() As Integer
        Get
            Return intId_Producto
        End Get
        Set(ByVal Value As Integer)
            intId_Producto = Value
        End Set
    End Property

    Dim strstr_Codigo As String
    Public Property str_Codigo() As String
        Get
            Return strstr_Codigo
        End Get
        Set(ByVal Value As String)
            strstr_Codigo = Value
        End Set
    End Property

    ''' <summary>
    ''' Order matters: permission and values are loaded before ShowDialog, which blocks until the
    ''' dialog closes, so New returns only after the user is done. The permission lookup uses the
    ''' form id from resources, not the ID_Formulario argument.
    ''' </summary>
    Public Sub New(ByVal ID_Formulario)
        With objform
            CargarPermiso(My.Resources.msgValoresFormulario.Parametros)
            CargarParametros()
            .ShowDialog()
        End With

    End Sub

    Private Sub evtGrabar() Handles objform.evtGrabar
        ' A blank field stops the save before any database call; Validar_Campo_vacio has already
        ' shown the message and moved focus.
        If Validar_Campo_vacio() Then
            Exit Sub
        End If
        With objform
            Try
                Dim iRes As Integer
                iRes = clsBaseDatos.UpdParametros(.tbxCantG.Text.Trim, .tbxIva.Text.Trim)

                ' Only a positive result from UpdParametros counts as success, and only then are
                ' the shared clsParametros values updated, so they never get ahead of what was
                ' stored. Setting the form's DialogResult to OK closes the modal dialog, while
                ' None keeps it open for another try.
                If iRes > 0 Then
                    clsParametros.Iva = .tbxIva.Text.Trim
                    clsParametros.CantDetGuia = .tbxCantG.Text.Trim
                    .DialogResult = DialogResult.OK
                Else
                    .DialogResult = DialogResult.None
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If

            Catch ex As Exception
                ' Clearing the button's own DialogResult keeps a click on it from closing the
                ' dialog by itself, so the user stays on the form after the error.
                .btnGrabar.DialogResult = DialogResult.None
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With

    End Sub

    Private Function Ceros(ByVal Cadena As String) As String
        Dim strCero As String = ""
        For i As Integer = Cadena.Length To 3
            strCero = "0" & strCero
        Next
        If strCero = "0000" Then
            strCero = "0001"
        End If
        Return strCero & Cadena

    End Function
    ''' <summary>
    ''' Fills the two boxes from the first table returned by Cargar_Parametros; with several rows
    ''' the last one wins. An empty table leaves the boxes unchanged with no message, while a
    ''' Nothing result or an exception shows the generic error.
    ''' </summary>
    Private Sub CargarParametros()
        With objform
            Try
                Dim drw As DataRow
                Dim sdt As New DataSet

                sdt = clsBaseDatos.Cargar_Parametros
                If Not sdt Is Nothing Then
                    If sdt.Tables(0).Rows.Count > 0 Then
                        For Each drw In sdt.Tables(0).Rows
                            .tbxIva.Text = drw("Iva").ToString
                            .tbxCantG.Text = drw("CantidadDetGuia").ToString

                            .tbxIva.Focus()
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Decides whether saving is allowed from the MODIFICAR column, converted to Boolean
    ''' implicitly; a null there throws and lands in the catch, and with several rows the last one
    ''' decides.
    ''' </summary>
    Private Sub CargarPermiso(ByVal Id_Formulario As Integer)
        With objform
            Try
                Dim drw As DataRow
                Dim sdt As New DataSet

                sdt = clsBaseDatos.Cargar_Permiso(Id_Formulario)
                If Not sdt Is Nothing Then
                    If sdt.Tables(0).Rows.Count > 0 Then
                        For Each drw In sdt.Tables(0).Rows
                            .btnGrabar.Enabled = drw("MODIFICAR")
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' With no permission row, the save button is enabled for the built-in
                        ' administrator (Id -1) and disabled for every other user.
                        If clsParametros.Id_Usuario = -1 Then
                            .btnGrabar.Enabled = True
                        Else
                            .btnGrabar.Enabled = False
                        End If

                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Returns True when a field is blank so the caller aborts. The quantity box is checked first,
    ''' so with both blank only its message shows and focus goes there.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean
        With objform
            Try
                If .tbxCantG.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgParametros.msgErrorCantidadGuia, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                    Validar_Campo_vacio = True
                    .tbxCantG.Focus()
                    Exit Function
                ElseIf .tbxIva.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgParametros.msgErrorIva, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)

                    Validar_Campo_vacio = True
                    .tbxIva.Focus()
                    Exit Function
                End If

                Validar_Campo_vacio = False

            Catch ex As Exception

            End Try

        End With

    End Function

End Class
