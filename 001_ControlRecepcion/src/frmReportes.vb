' Declares a form whose Load handler does nothing, under strict compile options.
Option Explicit On
Option Strict On

Public Class frmReportes

    ''' <summary>
    ''' Runs when the form loads; it sets nothing up.
    ''' </summary>
    Private Sub frmReportes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
