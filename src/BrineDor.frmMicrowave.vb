' Designer-generated part of frmMicrowave, declaring one label whose events handlers can bind.
Option Strict Off
Option Explicit On
Partial Public Class frmMicrowave
    Inherits FormBase
#Region "Windows フォーム デザイナ生成コード "
    Public WithEvents Label4 As System.Windows.Forms.Label
#End Region
End Class
