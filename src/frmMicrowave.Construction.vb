' Declares the fields of a Windows Forms dialog derived from FormBase. These are change-tracking
' indexes that start at -1, two Object arrays, an initialization flag, and WithEvents fields for a
' five-page tab control with its labels, text boxes and combo boxes. The constructor builds the
' controls through InitializeComponent before raising the flag. Dispose releases the components
' container before handing off to the base class. Option Strict Off permits late binding and
' implicit narrowing conversions.
Option Strict Off
Option Explicit On

Partial Public Class frmMicrowave
    Inherits FormBase

    ''' <summary>
    ''' Shared and ReadOnly, so all instances use one copy of the class name and it cannot be
    ''' reassigned after type initialization.
    ''' </summary>
    Private Shared ReadOnly fstrMyClassName As String = "frmMicrowave"

#Region "変数定義"

    '変更確認用
    Private fintCmbSeriesIndex As Integer = -1

    '20040531 変更確認
    Private fintCmbRF As Integer = -1

    '20040601 変更確認
    Private fintCmbCapacity As Integer = -1

    '20040601 変更確認
    Private fintCmbModulation As Integer = -1

    '変更確認終

#End Region

    ''' <summary>
    ''' Visual Basic array bounds are upper indexes, so this holds three slots, 0 through 2, each
    ''' Nothing until assigned.
    ''' </summary>
    Private W_valTX_Power(2) As Object
    ''' <summary>
    ''' Upper bound 3 gives four slots, 0 through 3; Object elements accept any value and, with
    ''' Option Strict Off, can be used late-bound.
    ''' </summary>
    Private W_valRX_Threshold(3) As Object

    ''' <summary>
    ''' Stays False while InitializeComponent runs, so any event handler that reads it during
    ''' control creation sees setup as unfinished.
    ''' </summary>
    Private IsInitialized As Boolean = False

    Public Sub New()
        ' The FormBase constructor runs first, so inherited form state exists before any control
        ' is added.
        MyBase.New()
        ' Creates the controls; each WithEvents field picks up its Handles-clause handlers at the
        ' moment it is assigned here.
        Me.InitializeComponent()
        ' Set only after InitializeComponent returns, which marks the end of control setup.
        Me.IsInitialized = True
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, where other managed objects
        ' must not be touched; the Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, including disposing False, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets methods attach with Handles clauses; reassigning one of these fields
    ''' detaches handlers from the old control and attaches them to the new one. Being Public, code
    ''' outside the form can read or replace them.
    ''' </summary>
    Public WithEvents cmbPath As System.Windows.Forms.ComboBox
    Public WithEvents txtProjectName As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblProjectName As System.Windows.Forms.Label
    ''' <summary>
    ''' Parent of the pages declared below as tabMain_TabPage0 through tabMain_TabPage4.
    ''' </summary>
    Public WithEvents tabMain As System.Windows.Forms.TabControl
    Public WithEvents tabMain_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents cmbMode As System.Windows.Forms.ComboBox
    Public WithEvents lblHead_3 As System.Windows.Forms.Label
    Public WithEvents lblHead_4 As System.Windows.Forms.Label
    Public WithEvents lblHead_5 As System.Windows.Forms.Label
    Public WithEvents lblHead_6 As System.Windows.Forms.Label
    Public WithEvents lblHead_7 As System.Windows.Forms.Label
    Public WithEvents lblHead_0 As System.Windows.Forms.Label
    Public WithEvents lblHead_1 As System.Windows.Forms.Label
    Public WithEvents lblHead_2 As System.Windows.Forms.Label
    Public WithEvents lblHead_60 As System.Windows.Forms.Label
    Public WithEvents lblHead_11 As System.Windows.Forms.Label
    Public WithEvents fraLatitude As System.Windows.Forms.Panel
    Public WithEvents lblHead_20 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents lblHead_8 As System.Windows.Forms.Label
    Public WithEvents lblHead_9 As System.Windows.Forms.Label
    Public WithEvents lblHead_10 As System.Windows.Forms.Label
    Public WithEvents tabMain_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents txtFraction As System.Windows.Forms.TextBox
    Public WithEvents txtValues As System.Windows.Forms.TextBox
    Public WithEvents FrameMonth As System.Windows.Forms.GroupBox
    Public WithEvents lblHead_16 As System.Windows.Forms.Label
    Public WithEvents lblHead_15 As System.Windows.Forms.Label
    Public WithEvents lblHead_14 As System.Windows.Forms.Label
    Public WithEvents lblHead_13 As System.Windows.Forms.Label
    Public WithEvents lblHead_12 As System.Windows.Forms.Label
    Public WithEvents cmbZone As System.Windows.Forms.ComboBox
    Public WithEvents FraRainZone As System.Windows.Forms.Panel
    Public WithEvents txtIntensity As System.Windows.Forms.TextBox
    Public WithEvents lblHead_19 As System.Windows.Forms.Label
    Public WithEvents lblHead_18 As System.Windows.Forms.Label
    Public WithEvents lblHead_17 As System.Windows.Forms.Label
    Public WithEvents tabMain_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents Label4_1 As System.Windows.Forms.Label
    Public WithEvents Label3_1 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4_0 As System.Windows.Forms.Label
    Public WithEvents Label3_0 As System.Windows.Forms.Label
    Public WithEvents lblHead_25 As System.Windows.Forms.Label
    Public WithEvents lblHead_24 As System.Windows.Forms.Label
    Public WithEvents lblHead_23 As System.Windows.Forms.Label
    Public WithEvents lblHead_22 As System.Windows.Forms.Label
    Public WithEvents lblHead_21 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lblHead_29 As System.Windows.Forms.Label
    Public WithEvents lblHead_28 As System.Windows.Forms.Label
    Public WithEvents lblHead_27 As System.Windows.Forms.Label
    Public WithEvents lblHead_26 As System.Windows.Forms.Label
    Public WithEvents txtXPIC As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents lblPolarization_30 As System.Windows.Forms.Label
    Public WithEvents tabMain_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents txtSpan_Att As System.Windows.Forms.TextBox
    Public WithEvents lblHead_35 As System.Windows.Forms.Label
    Public WithEvents lblHead_33 As System.Windows.Forms.Label
    Public WithEvents txtSystemGain As System.Windows.Forms.TextBox
    Public WithEvents txtRX As System.Windows.Forms.TextBox
    Public WithEvents txtTX As System.Windows.Forms.TextBox
    Public WithEvents lblHead_39 As System.Windows.Forms.Label
    Public WithEvents lblHead_38 As System.Windows.Forms.Label
    Public WithEvents lblHead_31 As System.Windows.Forms.Label
    Public WithEvents lblHead_30 As System.Windows.Forms.Label
    Public WithEvents lblHead_34 As System.Windows.Forms.Label
    Public WithEvents lblHead_32 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fifth tab page, index 4 in the zero-based page naming.
    ''' </summary>
    Public WithEvents tabMain_TabPage4 As System.Windows.Forms.TabPage
    Public WithEvents lblHead_59 As System.Windows.Forms.Label
    Public WithEvents lblHead_57 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblHead_ numbers do not run in declaration order, for example lblHead_60 sits among the
    ''' first page's labels, so locate a label by its name rather than its position.
    ''' </summary>
    Public WithEvents lblHead_48 As System.Windows.Forms.Label

End Class
