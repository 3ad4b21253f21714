Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Text

Public Class Cls_Utiles

    Private alg As SymmetricAlgorithm
    Private Const sKey As String = "<encryption-key>"

    ''' <summary>
    ''' Validar rut, ingresas solo numeros y gion
    ''' </summary>
    ''' <param name="valor">acepta solo valores de texto.</param>
    Public Function ValoresRut(ByVal valor As Char) As Boolean

        If InStr("0123456789-kK", valor) = 0 And valor <> ChrW(Keys.Back) And valor <> ChrW(Keys.Enter) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Validar un rut sin puntos y con guion
    ''' </summary>
    ''' <param name="Rut">validar con punto y gion
    ''' ejemplo  1.111.111-1</param>
    ''' <returns>retorna si el rut es valido o no</returns>
    Public Function ValidarRut(ByVal Rut As String) As Boolean
        Dim sDV As String

        If InStr(Rut, "-") = 0 Then
            Return False
        Else

            Rut = Rut.Trim() 'Elimina espacios en blanco
            Rut = Rut.Replace(".", "") 'Reemplaza punto por nada
            Dim strRut() As String = Rut.Split("-") 'Divide el rut con guion por parte 0 y 1

            If Rut = "0" Or Rut = "" Then
                Return False
            End If
            Dim num As String = strRut(0)
            Dim dv As String = strRut(1)

            If Rut = "0" Or Rut = "" Then

                Return False

            End If

            If IsNumeric(num) = True Then

                If num <> 0 Then
                    Dim Secuencia As String = "765432765432"
                    Dim lNumero As String = num.Length
                    Dim lSecuencia As String = Secuencia.Length
                    Dim Numero As String
                    Dim sSecuencia As String
                    Dim ini, Resto As Integer

                    For ini = 1 To lNumero
                        Numero = num.Substring(lNumero - ini, 1)
                        sSecuencia = Secuencia.Substring(lSecuencia - 1 - ((ini - 1) Mod Secuencia.Length), 1)
                        Resto += CInt(Numero) * CInt(sSecuencia)
                    Next
                    Resto = 11 - (Resto Mod 11)
                    Select Case Resto
                        Case 11 : sDV = "0"
                        Case 10 : sDV = "K"
                        Case Else : sDV = Resto.ToString
                    End Select
                    Return dv.ToUpper = sDV 'retorna valido o invalido
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Encriptar clave por medio de criptografia de alto nivel
    ''' </summary>
    ''' <param name="input">clave de usuario</param>
    ''' <returns>retorna el input encriptado</returns>
    Public Function GenerateHashMD5(ByVal input As String) As String

        Dim des As New TripleDESCryptoServiceProvider
        Dim hashmd5 As New MD5CryptoServiceProvider

        des.Key = hashmd5.ComputeHash(ASCIIEncoding.ASCII.GetBytes(sKey))
        des.Mode = CipherMode.ECB
        Dim desEncrypter As ICryptoTransform = des.CreateEncryptor
        Dim buffer As Byte() = ASCIIEncoding.ASCII.GetBytes(input)
        Return Convert.ToBase64String(desEncrypter.TransformFinalBlock(buffer, 0, buffer.Length))

    End Function

    ''' <summary>
    ''' desencriptar clave por metodo TripleDES cryptogroafico
    ''' </summary>
    ''' <param name="sOut">clave encriptada</param>
    ''' <returns>retorna en modo legible</returns>
    Public Function DecryptTripleDES(ByVal sOut As String) As String

        Dim des As New TripleDESCryptoServiceProvider
        Dim hashmd5 As New MD5CryptoServiceProvider

        des.Key = hashmd5.ComputeHash(ASCIIEncoding.ASCII.GetBytes(sKey))
        des.Mode = CipherMode.ECB

        Dim desDencrypter As ICryptoTransform = des.CreateDecryptor
        Dim buffer As Byte() = Convert.FromBase64String(sOut)

        Return ASCIIEncoding.ASCII.GetString(desDencrypter.TransformFinalBlock(buffer, 0, buffer.Length))

    End Function

    ''' <summary>
    ''' bloquear letras en textobox
    ''' </summary>
    ''' <param name="valor">solo se acepta texto</param>
    Public Function SoloLetras(ByVal valor As Char) As Boolean
        If InStr("qwertyuiopasdfghjklñzxcvbnm ", valor.ToString.ToLower) = 0 And valor <> ChrW(Keys.Back) And valor <> ChrW(Keys.Enter) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    '''  bloquear numeros en textobox micorsoft visual basic
    ''' </summary>
    ''' <param name="valor">acepta solo ingresos numericos enteros</param>
    Function SoloNumeros(ByVal valor As Char) As Boolean

        'si es diferente de, los 10 digitos y las teclas borrar y enter permitirán que se tecle en el control; de lo contrario devolverá verdadero y
        'no se permitirá que se teclee en el control

        If InStr("0123456789", valor) = 0 And valor <> ChrW(Keys.Back) And valor <> ChrW(Keys.Enter) Then
            Return True
        End If
        Return False
    End Function


    ''' <summary>
    ''' Ingresar al campo ya sea numeros o letras
    ''' </summary>
    ''' <param name="valor">acepta ambos valor tipo numerico y letras</param>
    ''' <returns>no ingresan signos ni carateres</returns>
    Function SoloNumeroletra(ByVal valor As Char) As Boolean

        'si es diferente de, los 10 digitos y las teclas borrar y enter permitirán que se tecle en el control; de lo contrario devolverá verdadero y
        'no se permitirá que se teclee en el control

        If InStr("0123456789qwertyuiopasdfghjklñzxcvbnm-.", valor.ToString.ToLower) = 0 And valor <> ChrW(Keys.Back) And valor <> ChrW(Keys.Enter) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Cantidad de decimales a ingresar
    ''' </summary>
    ''' <param name="tbx_Texto">Campo de ingreso de validacion</param>
    ''' <param name="intCantDecimal">codifica el largo de decimales a ingresar en tbox</param>
    ''' <remarks>
    ''' Ingresar datos de forma decimales
    ''' </remarks>
    Public Sub Validar_Decimales(ByRef tbx_Texto As TextBox, _
                             ByVal intCantDecimal As Integer)

        ' Si el campo esta vacio salimos
        If tbx_Texto.Text = "" Then
            Exit Sub
        End If

        Dim [cDec] As Char
        Dim sTexto As String
        Dim sDecim As String
        Dim nPosPunto As Integer

        sDecim = ""

        ' El caracter que toma como separador decimal
        [cDec] = "."

        ' Guardo la posición actual del cursor
        nPosPunto = tbx_Texto.SelectionStart

        ' si tiene punto decimal
        If tbx_Texto.Text.LastIndexOf([cDec]) <> -1 Then

            ' guardo los decimales
            sDecim = tbx_Texto.Text.Substring(tbx_Texto.Text.LastIndexOf([cDec]) + 1, tbx_Texto.Text.Length - 1 - tbx_Texto.Text.LastIndexOf([cDec]))

            ' cortar los decimales si es mayor que el máximo
            If sDecim.Length > intCantDecimal Then
                sDecim = sDecim.Substring(0, intCantDecimal).ToString
            End If

            ' obtengo la parte entera
            sTexto = tbx_Texto.Text.Substring(0, tbx_Texto.Text.IndexOf([cDec]) + 1)

            ' la uno a los decimales
            sDecim = sTexto & sDecim

        Else

            ' si no tiene decimales el numero
            sDecim = tbx_Texto.Text

        End If

        ' escojo el numero final
        tbx_Texto.Text = sDecim

        ' devuelvo la posicion del cursor
        tbx_Texto.SelectionStart = nPosPunto
    End Sub

    ''' <summary>
    ''' No se ingresa signos y letras solo numeros decimales
    ''' </summary>
    ''' <param name="valor">Se ingresa solo numeros enteros y sin caracteres especiales</param>
    ''' <returns>No </returns>
    Function SoloNumerosDecimales(ByVal valor As Char) As Boolean
        'si es diferente de, los 10 digitos y las teclas borrar y enter permitirán que se tecle en el control; de lo contrario devolverá verdadero y
        'no se permitirá que se teclee en el control
        If InStr("0123456789.", valor) = 0 And valor <> ChrW(Keys.Back) And valor <> ChrW(Keys.Enter) Then
            Return True
        End If
        Return False
    End Function


    ''' <summary>
    ''' Date a String con iniciales
    ''' </summary>
    ''' <param name="dtefecha">date a convertir a string</param>
    ''' <returns>retorna un string con fecha de inicio</returns>
    Function strFechaToString(ByVal dtefecha As Date) As String
        Return dtefecha.Year.ToString & (dtefecha.Month).ToString.PadLeft(2, "0") & dtefecha.Day.ToString.PadLeft(2, "0")
    End Function

    ''' <summary>
    ''' convertir año, mes y dia en fecha
    ''' </summary>
    ''' <param name="anio">Año de la fecha</param>
    ''' <param name="mes">Mes de la fecha a ingresar</param>
    ''' <param name="dia">dia de la fecha a convertir</param>
    ''' <returns>retorna la fecha como string</returns>
    Function FechaToDate(ByVal anio As Integer, ByVal mes As Integer, ByVal dia As Integer) As String
        Try
            Return New Date(anio, mes, dia)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Mostrar mes en letras segun el entero
    ''' </summary>
    ''' <param name="mes">mes</param>
    ''' <returns>retorna entero a letras como string</returns>
    Function NombreMes(ByVal mes As Integer) As String
        Select Case mes
            Case 1 : Return "Enero"
            Case 2 : Return "Febrero"
            Case 3 : Return "Marzo"
            Case 4 : Return "Abril"
            Case 5 : Return "Mayo"
            Case 6 : Return "Junio"
            Case 7 : Return "Julio"
            Case 8 : Return "Agosto"
            Case 9 : Return "Septiembre"
            Case 10 : Return "Octubre"
            Case 11 : Return "Noviembre"
            Case 12 : Return "Diciembre"
            Case Else : Return ""
        End Select
    End Function


    ''' <summary>
    '''Combo con los meses del año 
    ''' </summary>
    ''' <param name="cmb">Combobox a utilizar</param>
    ''' <param name="con_todos">Parametro que define si se utilizara todos los meses o no. 0 = sin todos; 1 = con todos.</param>
    Sub Combo_Con_Meses(ByRef cmb As ComboBox, ByVal con_todos As Integer)
        Try
            Dim tabla As New DataTable
            tabla.Columns.Add("ID", Type.GetType("System.String"))
            tabla.Columns.Add("DESCRIPCION", Type.GetType("System.String"))

            If con_todos = 1 Then
                tabla.Rows.Add("0", "Todos")
            End If
            tabla.Rows.Add("1", "Enero")
            tabla.Rows.Add("2", "Febrero")
            tabla.Rows.Add("3", "Marzo")
            tabla.Rows.Add("4", "Abril")
            tabla.Rows.Add("5", "Mayo")
            tabla.Rows.Add("6", "Junio")
            tabla.Rows.Add("7", "Julio")
            tabla.Rows.Add("8", "Agosto")
            tabla.Rows.Add("9", "Septiembre")
            tabla.Rows.Add("10", "Octubre")
            tabla.Rows.Add("11", "Noviembre")
            tabla.Rows.Add("12", "Diciembre")

            cmb.DataSource = tabla
            If con_todos = 1 Then
                'Indice 0 es igual a todos
                cmb.SelectedIndex = 0
            Else

                'Indice donde esta el mes actual
                cmb.SelectedValue = Now.Month

            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Combobox con los años
    ''' </summary>
    ''' <param name="cmb">combobox a utilizar</param>
    ''' <param name="con_todos">Parametro que define si se utilizara todos los años o no. 0 = sin todos; 1 = con todos.</param>
    ''' <param name="tope_inferior">Parametro que define hasta que año mostrara en el combo año. Ejemplo: Año actual: 2010, tope_inferior: 3 => mostrarario hasta el año 2007.</param>
    Sub Combo_Con_Año(ByRef cmb As ComboBox, ByVal con_todos As Integer, ByVal tope_inferior As Integer)
        Try
            Dim v_año As Integer = Now.Year
            Dim tabla As New DataTable
            tabla.Columns.Add("ID", Type.GetType("System.String"))
            tabla.Columns.Add("DESCRIPCION", Type.GetType("System.String"))

            If con_todos = 1 Then
                tabla.Rows.Add("0", "Todos")
            End If

            For j As Integer = (Now.Year - tope_inferior) To v_año
                tabla.Rows.Add(j.ToString, j.ToString)
            Next

            cmb.DataSource = tabla

            If con_todos = 1 Then
                'Indice 0 es igual a todos
                cmb.SelectedIndex = 0
            Else

                'Indice donde esta el año actual
                cmb.SelectedValue = Now.Year

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ocionar de foma manual el tabulador por medio de un evento
    ''' </summary>
    ''' <param name="e">variable de evento @ej KeyEventArgs</param>
    Sub tab(e As KeyEventArgs)
        e.SuppressKeyPress = True
        SendKeys.Send("{TAB}")
    End Sub


End Class
