' Creates the production control form, connects its load, save, clear, search and delete events to
' handlers of this class, looks up the production control menu permission and shows the form
' modally. The constructor does not return until the user closes the form, after which the form
' reference is released.
Imports System.Data.SqlClient
Public Class Cls_Control_Produccion
    Private objform As Frm_Control_Produccion
    Private objformAgregar As Frm_Control_Produccion_Agregar
    Private objformAgregarProduc As Frm_Ctrl_Produccion_Aprob_Agregar
#Region "VARIABLES"
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles
    Private bolEstado_Nuevo As Boolean
    'Id_del formulario Actual
    Private intId_ControlViga As Integer
    Private intId_Viga As Integer
    Private intId_Programa As Integer
    Private strClase As String = "ControlProduccion"

#End Region
    Public Sub New(ByVal objformPrincipal As Form)

        ' creando objform
        objform = New Frm_Control_Produccion



        ' Instanciando Eventos
        AddHandler objform.evtCargarDatos, AddressOf cargarControlProduccion
        AddHandler objform.evtGrabar, AddressOf Grabar
        AddHandler objform.evtLimpiar, AddressOf Limpiar
        AddHandler objform.evtBuscar, AddressOf Buscar
        AddHandler objform.evtEilminar, AddressOf Eliminar


        Dim bolIniciado As Boolean = True
        ' ------------Nuevo Formulario--------------------
        'Estamos en modo ingresar nuevo Reporte
        bolEstado_Nuevo = True

        Permiso(My.Resources.msgValoresFormulario.ControlProduccion)

        ' ShowDialog blocks here, so every connected handler runs while this constructor is still
        ' waiting; objform is set to Nothing only after the form has closed.
        objform.ShowDialog()
        bolIniciado = False
        objform = Nothing

    End Sub
#Region "EVENTOS"
    Private Sub Buscar()
    End Sub
    Private Sub Limpiar()
    End Sub
    Private Sub Grabar()
    End Sub
    Private Sub Eliminar()
    End Sub
    Private Sub cargarControlProduccion()
    End Sub

#End Region

    ''' <summary>
    ''' Reads the permission rows for the given menu id through Cargar_Permiso, and walks the first
    ''' table only when a dataset came back and that table holds rows.
    ''' </summary>
    Private Sub Permiso(ByVal intMenu As Integer)
        Dim sesion As DataSet
        Dim row As DataRow
        With objform
            sesion = New DataSet

            sesion = clsBaseDatos.Cargar_Permiso(intMenu)


            If Not sesion Is Nothing Then

                If sesion.Tables(0).Rows.Count > 0 Then
                    For Each row In sesion.Tables(0).Rows

                    Next
                End If

            End If
        End With
    End Sub
End Class
#Region "HEREDACIONES"

#End Region
