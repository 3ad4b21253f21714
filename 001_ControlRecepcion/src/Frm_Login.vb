''' <summary>
''' Login dialog that only reports its two buttons as the evtValidar and evtCancelar events, leaving
''' checking and closing to whoever handles them. Enter in either text box goes to clsUtiles.tab on
''' KeyDown. Enter in the user box also submits through KeyPress once both fields hold text, and
''' otherwise moves focus to the password box.
''' </summary>
Public Class Frm_Login
    Public Event evtCancelar()
    Public Event evtValidar()
    Private clsUtiles As Cls_Utiles = New Cls_Utiles
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        RaiseEvent evtValidar()
    End Sub

    Private Sub tbxUsuario_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxUsuario.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                ' KeyDown fires before KeyPress for the same Enter, so this runs before
                ' tbxUsuario_KeyPress.
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxUsuario_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxUsuario.KeyPress
        Select Case e.KeyChar
            Case Chr(13)
                If tbxUsuario.Text.Trim <> "" And tbxContraseña.Text.Trim <> "" Then
                    ' Reuses the click handler, passing the key arguments as plain EventArgs, so
                    ' Enter raises evtValidar exactly like the button.
                    btnAceptar_Click(sender, e)

                Else
                    ' The password box has no KeyPress handler, so Enter there never submits
                    ' directly.
                    tbxContraseña.Focus()
                End If
        End Select
    End Sub

    Private Sub tbxContraseña_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxContraseña.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Public Sub New()

        '  This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
