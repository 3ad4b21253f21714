' Serves as the entry form for a company's data, and it does no data work itself: it turns button
' clicks, list changes and context-menu picks into public events that a subscribing class handles.
' Changing region or city raises a refresh event, so the listener can reload the city and comuna
' lists in a cascade. Text boxes share one key pattern: Enter is handed to a helper that moves
' focus, and numeric and RUT fields filter each keystroke through helper checks. Characters that
' pass a filter are forwarded through evtKeyPress.
Imports clsConector.clsDatos
Imports Controles
Public Class Frm_Registro_Empresa

    ''' <summary>
    ''' One helper instance serves every key handler below, both for Enter navigation (tab) and for
    ''' the character checks (SoloNumeros, ValoresRut).
    ''' </summary>
    Dim clsUtiles As New Cls_Utiles

    ''' <summary>
    ''' These events carry at most a cell position, a character or a code, so a subscriber reads the
    ''' rest of the entry from the form's controls.
    ''' </summary>
    Public Event evtEditCell(ByVal col As Integer, ByVal row As Integer)
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtUPD(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCancelar()
    ''' <summary>
    ''' Raised with the typed character only after it passes the field's filter, and never for a key
    ''' the filter discarded.
    ''' </summary>
    Public Event evtKeyPress(ByVal chr As Char)
    Public Event evtInicioEdicion(ByVal col As Integer, ByVal row As Integer)
    Public Event evtCargarVariedad()
    Public Event evtImprimirCodigoBarra()
    Public Event evtCodCosecha()
    Public Event evtCargarUsuario()
    Public Event evtModificar()
    Public Event evtRefrescarCiudad()
    Public Event evtRefrescarGomuna()
    Public Event evtValidarRut()
    Public Event evtlimpiar()
    Public Event evtCerrar()
    Public Event evtValidarCodigo(ByVal codigo As String)
    Public Event evtCobrador()
    Public Event evtVendedor()
    Public Event evtRegion()
    Public Event evtCondVenta()

    ''' <summary>
    ''' A region change asks the listener to reload cities, and a city change in turn asks it to
    ''' reload comunas.
    ''' </summary>
    Private Sub cmbRegion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent evtRefrescarCiudad()
    End Sub

    Private Sub ddlCiudad_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent evtRefrescarGomuna()
    End Sub


    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent evtGrabar()
    End Sub
   
    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent evtlimpiar()
    End Sub

    Private Sub btnRegresar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent evtCerrar()
    End Sub
   
    ''' <summary>
    ''' The maintenance class gets this form as its argument and is not kept after the call.
    ''' evtCobrador is raised only after its constructor returns, so the listener can refresh the
    ''' collector list afterwards.
    ''' </summary>
    Private Sub CobradorInsertar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CobradorInsertar.Click
        Dim clsCobrador As New Cls_Mantenedor_Cobrador(Me)
        RaiseEvent evtCobrador()
    End Sub

    Private Sub VendedorIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendedorIns.Click
        Dim clsVendedor As New Cls_Mantenedor_Vendedor(Me)
        RaiseEvent evtVendedor()
    End Sub

    Private Sub cmsInsRegion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsInsRegion.Click
        Dim clsRegion As New Cls_Mantenedor_Region(Me)
        RaiseEvent evtRegion()
    End Sub

    ''' <summary>
    ''' Adding a comuna reuses evtRefrescarGomuna, the same event a city change raises, so both
    ''' paths reload the comuna list the same way.
    ''' </summary>
    Private Sub ComunaIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComunaIns.Click
        Dim clsComuna As New Cls_Mantenedor_Comuna(Me)
        RaiseEvent evtRefrescarGomuna()
    End Sub

    ''' <summary>
    ''' Adding a city reuses evtRefrescarCiudad, the same event a region change raises.
    ''' </summary>
    Private Sub CiudadIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiudadIns.Click
        Dim clsCiudad As New Cls_Mantenedor_Ciudad(Me)
        RaiseEvent evtRefrescarCiudad()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim clsCondVenta As New Cls_Mantenedor_CondVenta(Me)
        RaiseEvent evtCondVenta()
    End Sub

    ''' <summary>
    ''' A KeyValue of 13 is Enter, and only that key is passed to clsUtiles.tab together with the
    ''' KeyEventArgs. Every other key falls through untouched, and the same pattern repeats for each
    ''' text box below.
    ''' </summary>
    Private Sub tbxRut_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRut.KeyDown
        Dim tecla As Integer
        tecla = e.KeyValue
        Select Case tecla
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxRazonSocial_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxRazonSocial.KeyDown
        Dim tecla As Integer
        tecla = e.KeyValue
        Select Case tecla
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxGiroNegocio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxGiroNegocio.KeyDown
        Dim tecla As Integer
        tecla = e.KeyValue
        Select Case tecla
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxCodActividad_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCodActividad.KeyDown
        Dim tecla As Integer
        tecla = e.KeyValue
        Select Case tecla
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxCodSucursal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCodSucursal.KeyDown
        Dim tecla As Integer
        tecla = e.KeyValue
        Select Case tecla
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxSucursal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxSucursal.KeyDown
        Dim tecla As Integer
        tecla = e.KeyValue
        Select Case tecla
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxDirección_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxDirección.KeyDown
        Dim tecla As Integer
        tecla = e.KeyValue
        Select Case tecla
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxCiudad_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCiudad.KeyDown
        Dim tecla As Integer
        tecla = e.KeyValue
        Select Case tecla
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxComuna_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxComuna.KeyDown
        Dim tecla As Integer
        tecla = e.KeyValue
        Select Case tecla
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    Private Sub tbxTeléfono_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxTeléfono.KeyDown
        Dim tecla As Integer
        tecla = e.KeyValue
        Select Case tecla
            Case 13
                clsUtiles.tab(e)
        End Select
    End Sub

    ''' <summary>
    ''' When SoloNumeros returns True, setting Handled makes the TextBox drop the keystroke. When it
    ''' returns False, the character is forwarded through evtKeyPress.
    ''' </summary>
    Private Sub tbxCodActividad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCodActividad.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxCodSucursal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCodSucursal.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxTeléfono_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxTeléfono.KeyPress
        If clsUtiles.SoloNumeros(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    ''' <summary>
    ''' Enter is tested before the RUT character filter, so it always raises evtValidarRut whatever
    ''' ValoresRut would say. KeyDown fires before KeyPress, so tbxRut_KeyDown has already passed
    ''' Enter to clsUtiles.tab by the time this runs.
    ''' </summary>
    Private Sub tbxRut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxRut.KeyPress
        If e.KeyChar = Chr(13) Then
            RaiseEvent evtValidarRut()
        ElseIf clsUtiles.ValoresRut(e.KeyChar) Then
            e.Handled = True
        Else
            RaiseEvent evtKeyPress(e.KeyChar)
        End If
    End Sub

    Private Sub tbxRut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxRut.TextChanged
    End Sub
End Class
