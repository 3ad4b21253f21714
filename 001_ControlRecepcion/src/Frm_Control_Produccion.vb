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
#End Region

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


#End Region
#Region "MENUS"
    Private Sub MnuSubMenuProduccion_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub
    Private Sub MnuCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuCerrar.Click
        Me.Close()
    End Sub
#End Region
#End Region
End Class
