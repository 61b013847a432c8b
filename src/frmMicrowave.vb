' Declares frmMicrowave's form-level state: four Object arrays, a Boolean flag, and references to
' a welcome form and a map form.
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Imports System.Math

Partial Public Class frmMicrowave
    Inherits FormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These arrays have no bounds, so each stays Nothing until it is ReDim'd or assigned.
    ''' </summary>
    Dim W_valRain() As Object
    Dim W_valGain() As Object
    Dim W_valCrossPol() As Object
    Dim W_valCrossPol_N() As Object
    Dim W_AUTOFLAG As Boolean

    Dim fobjWelcomeForm As frmWelcome
    Dim frmMapForm As frmMap

End Class
