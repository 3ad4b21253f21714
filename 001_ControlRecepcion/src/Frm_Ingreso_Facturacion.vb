''' <summary>
''' Invoicing entry screen. The form only raises evtBuscar; Cls_Ingreso_Factura looks up the
''' customer, fills the header and the pending delivery-note lines, and enables saving.
''' </summary>
Public Class Frm_Ingreso_Facturacion

#Region "Declaraciones"
    Public Event evtBuscar()

    ''' <summary>
    ''' Set by the controller while it builds the screen, so an evtBuscar raised meanwhile is
    ''' ignored.
    ''' </summary>
    Public bolInicial As Boolean
    Private clsUtiles As New Cls_Utiles
#End Region

#Region "metodos de eventos"
    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
        RaiseEvent evtBuscar()
    End Sub

    ''' <summary>
    ''' F4 and Enter both look the customer up, as in the guide entry screen.
    ''' </summary>
    Private Sub tbxCodRut_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles tbxCodRut.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtBuscar()
            Case Keys.Enter
                RaiseEvent evtBuscar()
        End Select
    End Sub

    ''' <summary>
    ''' Only digits, the hyphen and K are typed into the tax ID.
    ''' </summary>
    Private Sub tbxCodRut_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles tbxCodRut.KeyPress
        If clsUtiles.ValoresRut(e.KeyChar) = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbxDocRef_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles tbxDocRef.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxDocRef_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles tbxDocRef.KeyPress
        If e.KeyChar = ControlChars.Cr Then

        ElseIf clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
#End Region

End Class
