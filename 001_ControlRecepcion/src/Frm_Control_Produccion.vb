''' <summary>
''' The form only raises events. The controller that creates it subscribes to them and does the data
''' work.
''' </summary>
Public Class Frm_Control_Produccion

#Region "EVENTOS"
    Public Event evtCargarDatos()
    Public Event evtNuevo()
    Public Event evtGrabar()
    Public Event evtLimpiar()
    Public Event evtBuscar()
    Public Event evtEilminar()
    Public Event evtAgregar()
    Public Event evtAyudaControlProduccion()
    Public Event evtAyudaPrograma()
    Public Event evtImprimir()
    Public Event evtCargarGrilla()
    Public Event evtEditar(ByVal col As Integer, ByVal row As Integer)
#End Region

    Private clsUtiles As New Cls_Utiles

#Region "CONSTRUCTOR"
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region
#Region "EVENTOS DE CONTROLES"
#Region "BOTONES"
    '-------------------botones------------------------------------
    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
        ' Closing ends the ShowDialog call in the controller's constructor, which then continues.
        Me.Close()
    End Sub
    Private Sub btnNuevo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNuevo.Click
        RaiseEvent evtNuevo()
    End Sub
    Private Sub btnGrabar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGrabar.Click
        RaiseEvent evtGrabar()
    End Sub
    ''' <summary>
    ''' Loads the unhung lines of the programs typed in. The controller hides this button once a
    ''' program is loaded and shows it again when the form is cleared.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
        RaiseEvent evtBuscar()
    End Sub
    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAgregar.Click
        RaiseEvent evtAgregar()
    End Sub
    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImprimir.Click
        RaiseEvent evtImprimir()
    End Sub
    Private Sub btnAyudaControl_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAyudaControl.Click
        RaiseEvent evtAyudaControlProduccion()
    End Sub
    Private Sub btnAyudaPrograma_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAyudaPrograma.Click
        AyudaPrograma()
    End Sub


#End Region
#Region "MENUS"
    Private Sub MnuSubMenuProduccion_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub
    Private Sub MnuCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuCerrar.Click
        Me.Close()
    End Sub
    Private Sub MnuDeshacer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuDeshacer.Click
        RaiseEvent evtLimpiar()
    End Sub
#End Region
#Region "TEXTOS"
    ''' <summary>
    ''' F4 opens the control help. Enter loads the control whose number is typed.
    ''' </summary>
    Private Sub tbxControl_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles tbxControl.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                RaiseEvent evtAyudaControlProduccion()
            Case Keys.Enter
                RaiseEvent evtCargarDatos()
        End Select
    End Sub

    ''' <summary>
    ''' F4 opens the program help. Enter loads the programs' lines for the chosen shift.
    ''' </summary>
    Private Sub tbxNPrograma_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles tbxNPrograma.KeyDown
        Select Case e.KeyValue
            Case Keys.F4
                AyudaPrograma()
            Case Keys.Enter
                RaiseEvent evtBuscar()
        End Select
    End Sub

    ''' <summary>
    ''' The help adds the chosen program to the list, and the grid then shows the unhung lines of
    ''' the listed programs. Once the controller has locked the program box, nothing is added.
    ''' </summary>
    Private Sub AyudaPrograma()
        If Not tbxNPrograma.ReadOnly Then
            RaiseEvent evtAyudaPrograma()
            RaiseEvent evtCargarGrilla()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves on to the next field.
    ''' </summary>
    Private Sub Datos_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ddlTurno.KeyDown, _
            tbxE_Colgado.KeyDown, tbxE_Horno.KeyDown, tbxSupTurno.KeyDown, tbxAsisDescolgado.KeyDown, txtInspector.KeyDown, _
            tbxGasInicio.KeyDown, tbxKilogramos.KeyDown, tbxNLote.KeyDown, tbxNVigacargada.KeyDown, tbxAlturaInicial.KeyDown, _
            tbxNInmerHorno.KeyDown, tbxAlturaIntermedia.KeyDown, tbxDobleInversion.KeyDown, tbxAlturaFinal.KeyDown, _
            tbxTierra.KeyDown, tbxMate.KeyDown, tbxEstano.KeyDown, tbxAluminio.KeyDown, tbxPlomo.KeyDown, tbxAcidoClori.KeyDown, _
            tbxDesengrasante.KeyDown, tbxCloruroZinc.KeyDown, tbxCloruroAmoniaco.KeyDown, tbxSalFlux.KeyDown, tbxRechazo.KeyDown
        If e.KeyValue = Keys.Enter Then
            clsUtiles.tab(e)
        End If
    End Sub
#End Region
#Region "GRILLA"
    ''' <summary>
    ''' A click on the check box of column 0 (Seleccionado) marks or unmarks the line; the
    ''' controller updates the totals.
    ''' </summary>
    Private Sub dtgPrincipal_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dtgPrincipal.CellContentClick
        If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
            RaiseEvent evtEditar(e.ColumnIndex, e.RowIndex)
        End If
    End Sub
#End Region
#End Region
End Class
