''' <summary>
''' Shows a wait form whose circular progress indicator starts when the form is built. The
''' constructor fires a command whose handler flips its checked state and caption. A timer adds 2
''' per tick and fires a second command once the maximum is reached.
''' </summary>
Public Class FrmWait

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        'Establecer que el progreso sea sin fin
        ActivarProgresoSinFin.Execute()
        CircularProgress1.IsRunning = True
    End Sub

    Private Sub ActivarProgresoSinFin_Executed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivarProgresoSinFin.Executed
        ' The new state is taken before the flip so the caption matches it: unchecked becomes
        ' checked and shows Stop.
        Dim boActivoNuevoEstado As Boolean = Not ActivarProgresoSinFin.Checked
        ActivarProgresoSinFin.Checked = Not ActivarProgresoSinFin.Checked
        If (boActivoNuevoEstado) Then
            ActivarProgresoSinFin.Text = "Stop"
        Else
            ActivarProgresoSinFin.Text = "Start"
        End If
    End Sub

    'Progreso Simulado
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.CircularProgress1.Value += 2
        If (Me.CircularProgress1.Value >= Me.CircularProgress1.Maximum) Then
            ProgresoDeEjecucion.Execute()
        End If
    End Sub

    Private Sub CircularProgress1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CircularProgress1.ValueChanged
        ' Any change to the value flips IsRunning, including changes made by the timer.
        Me.CircularProgress1.IsRunning = Not Me.CircularProgress1.IsRunning
    End Sub
End Class
