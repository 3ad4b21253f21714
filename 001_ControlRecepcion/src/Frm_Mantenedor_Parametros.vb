''' <summary>
''' Form that passes its button clicks and keyboard input to listeners as events rather than acting
''' on them itself. Save and cancel clicks raise evtGrabar and evtCancelar. tbxCantG and tbxIva
''' check each keystroke with the shared Cls_Utiles helper and raise evtKeyPress for characters the
''' helper does not reject. In both boxes Enter is handed to the helper's tab routine, and tbxIva
''' also blocks a second decimal point and has its text checked by the helper after every change.
''' </summary>
Public Class Frm_Mantenedor_Parametros

    Public Event evtErrorDatosEntrada(ByVal col As Integer, ByVal row As Integer)
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtBuscar()
    Public Event evtModificar()
    Public Event evtRefrescarCiudad()
    Public Event evtRefrescarGomuna()
    Public Event evtFiltro()
    ''' <summary>
    ''' Single helper instance shared by every key and text handler below.
    ''' </summary>
    Dim clsUtiles As New Cls_Utiles

    Private Sub btnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        RaiseEvent evtCancelar()

    End Sub

    Private Sub tbxCantG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCantG.KeyDown

        Dim KeyValPresionado = e.KeyValue '---->>> Capturo el valor de la tecla presionada. 
        Select Case KeyValPresionado
            Case Keys.Enter
                ' Enter is the only key acted on in KeyDown; the whole KeyEventArgs goes to the
                ' helper.
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxCantG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCantG.KeyPress
        ' A True result marks the key handled, so the character never reaches the box and no event
        ' is raised; any other character is passed on through evtKeyPress.
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxIva_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxIva.KeyDown

        Dim KeyValPresionado = e.KeyValue '---->>> Capturo el valor de la tecla presionada. 
        Select Case KeyValPresionado
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxIva_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxIva.KeyPress
        Dim chrSeparadorDecimal As Char = "."

        ' Example: with text "12.5" and key ".", both tests fail and the keystroke falls to the
        ' else branch; "12" with "." or "12.5" with "3" go on to the helper check.
        If tbxIva.Text.IndexOf(chrSeparadorDecimal) = -1 Or e.KeyChar <> "." Then
            If clsUtiles.SoloNumerosDecimales(e.KeyChar) Then
                e.Handled = True
            Else
                RaiseEvent evtKeyPress(e.KeyChar)
            End If

        Else 'ya existe un separador decimal, el teclado se desactiva para ese valor

            e.KeyChar = ""
        End If

    End Sub

    Private Sub tbxIva_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxIva.TextChanged
        ' Runs after every change, whether typed or set from code.
        clsUtiles.Validar_Decimales(tbxIva, 2)
    End Sub

    Private Sub tbxCantG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxCantG.TextChanged

    End Sub
End Class
