''' <summary>
''' Turns a date typed as digits into a slash-separated date, then rejects it unless it converts and
''' falls between 01/01/1900 and 01/01/2020. The check runs on Enter and again when the text box
''' loses focus. Keystrokes are filtered so that only digits, slash and backspace reach the box.
''' Both checks share the same normalising steps and the bolLostFocus flag, which is raised while
''' the box is cleared, a message shown and focus restored. That way the LostFocus caused by the
''' message box skips validation and only lowers the flag.
''' </summary>
Public Class UcsFecha

    ''' <summary>
    ''' Skip marker shared by the Enter and LostFocus handlers; when True, the next of either only
    ''' resets it to False instead of validating.
    ''' </summary>
    Dim bolLostFocus As Boolean = False

    Private Sub tbxFecha_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxFecha.KeyDown
        Select Case e.KeyValue

            Case Keys.Enter
                If Not bolLostFocus Then

                    Try
                        Dim strAnio As String
                        Dim strDate As String
                        Dim dtmFecha As Date
                        If tbxFecha.Text <> "" Then
                            strAnio = Format(Now, "yyyy")
                            strDate = tbxFecha.Text.Replace("/", "")
                            ' Slashes are removed and the year is read from position 5 onward; a
                            ' short year is padded on the left with the current year's leading
                            ' digits, e.g. in 2019 typing 150319 gives year 2019, and typing 15035
                            ' gives 2015.
                            If Mid(strDate, 5, 4).Length = 2 Then
                                strAnio = Mid(strAnio, 1, 2) & Mid(strDate, 5, 2)
                            ElseIf Mid(strDate, 5, 4).Length = 3 Then
                                strAnio = Mid(strAnio, 1, 1) & Mid(strDate, 5, 3)
                            ElseIf Mid(strDate, 5, 4).Length = 1 Then
                                strAnio = Mid(strAnio, 1, 3) & Mid(strDate, 5, 1)
                            Else
                                strAnio = Mid(strDate, 5, 4)
                            End If
                            ' The first and second digit pairs are rejoined with slashes;
                            ' converting the result to Date follows the current culture's date
                            ' order.
                            tbxFecha.Text = Mid(strDate, 1, 2) & "/" & Mid(strDate, 3, 2) & "/" & strAnio
                            ' Text that cannot convert throws here, which sends control to the
                            ' Catch below so the box is emptied.
                            dtmFecha = CType(tbxFecha.Text.Trim, Date)

                            If CType(tbxFecha.Text.Trim, Date) < CType("01/01/1900", Date) Then
                                ' Raised before MsgBox so that the LostFocus fired when the
                                ' message box takes focus is skipped rather than validating an
                                ' empty box again.
                                bolLostFocus = True
                                tbxFecha.Clear()
                                MsgBox("Fecha debe ser mayor a 01/01/1900")
                                tbxFecha.Focus()
                                bolLostFocus = False
                                Exit Sub
                            End If
                            If CType(tbxFecha.Text.Trim, Date) > CType("01/01/2020", Date) Then
                                bolLostFocus = True
                                tbxFecha.Clear()
                                MsgBox("Fecha inválida")
                                tbxFecha.Focus()
                                bolLostFocus = False
                                Exit Sub
                            End If
                        End If
                    Catch ex As Exception
                        bolLostFocus = True
                        tbxFecha.Clear()
                        MsgBox("Fecha inválida")
                        tbxFecha.Focus()
                        bolLostFocus = False
                        Exit Sub
                    End Try
                Else
                    ' An Enter arriving while the flag is up consumes it without validating.
                    bolLostFocus = False
                    Exit Sub
                End If
        End Select
    End Sub

    Private Sub tbxFecha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxFecha.KeyPress
        Select Case e.KeyChar
            ' Among codes 0 to 255 only backspace (8), slash (47) and digits (48 to 57) pass;
            ' every other code in those ranges has its KeyChar overwritten.
            Case ChrW(0) To ChrW(7)
                e.KeyChar = ""
            Case ChrW(9) To ChrW(46)
                e.KeyChar = ""
            Case ChrW(58) To ChrW(255)
                e.KeyChar = ""
        End Select
    End Sub

    Private Sub tbxFecha_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxFecha.LostFocus
        If Not bolLostFocus Then

            Dim strAnio As String
            Dim strDate As String
            Dim dtmFecha As Date
            Try
                ' The flag is set before validating and cleared again on success, so the next
                ' Enter or LostFocus validates again.
                bolLostFocus = True
                If tbxFecha.Text <> "" Then
                    If tbxFecha.Text <> "" Then
                        strAnio = Format(Now, "yyyy")
                        strDate = tbxFecha.Text.Replace("/", "")
                        If Mid(strDate, 5, 4).Length = 2 Then
                            strAnio = Mid(strAnio, 1, 2) & Mid(strDate, 5, 2)
                        ElseIf Mid(strDate, 5, 4).Length = 3 Then
                            strAnio = Mid(strAnio, 1, 1) & Mid(strDate, 5, 3)
                        ElseIf Mid(strDate, 5, 4).Length = 1 Then
                            strAnio = Mid(strAnio, 1, 3) & Mid(strDate, 5, 1)
                        Else
                            strAnio = Mid(strDate, 5, 4)
                        End If
                        tbxFecha.Text = Mid(strDate, 1, 2) & "/" & Mid(strDate, 3, 2) & "/" & strAnio
                        ' Repaints the normalised text before any message box appears over the
                        ' control.
                        tbxFecha.Refresh()
                        dtmFecha = CType(tbxFecha.Text.Trim, Date)

                        If CType(tbxFecha.Text.Trim, Date) < CType("01/01/1900", Date) Then
                            tbxFecha.Clear()
                            bolLostFocus = True
                            MsgBox("Fecha debe ser mayor a 01/01/1900")
                            tbxFecha.Focus()
                            bolLostFocus = False
                            Exit Sub
                        End If

                        If CType(tbxFecha.Text.Trim, Date) > CType("01/01/2020", Date) Then
                            tbxFecha.Clear()
                            bolLostFocus = True
                            MsgBox("Fecha inválida")
                            tbxFecha.Focus()
                            bolLostFocus = False
                            Exit Sub
                        End If

                    End If
                End If
                ' Reached only when the text was empty or passed both bounds, so the next focus
                ' loss validates again.
                bolLostFocus = False
            Catch ex As Exception
                bolLostFocus = True
                tbxFecha.Clear()
                MsgBox("Fecha incorrecta")
                tbxFecha.Focus()
                bolLostFocus = False
                Exit Sub
            End Try
        Else
            ' The flag was raised by a message shown from the Enter handler, so this focus loss is
            ' the one to skip.
            bolLostFocus = False
            Exit Sub
        End If

    End Sub

End Class
