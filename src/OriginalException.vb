' An application exception that can carry a result code, an end code and an error type alongside
' the message and inner exception. Only the five-argument constructor fills these; the other
' constructors leave the codes Nothing and the type 0. All three can also be set later through the
' properties.
Option Explicit On 

<System.Serializable()> _
Public Class OriginalException
    Inherits Exception

    'エラー種別定数
    Public Const ERR_OTHER As Integer = 0
    Public Const ERR_SYSTEM As Integer = 1

    Private fResultCode As String 'AP通信制御層 戻り値
    Private fErrCode As String 'AP通信制御層 終了コード
    ''' <summary>
    ''' When no type is given this is 0, which equals ERR_OTHER.
    ''' </summary>
    Private fErrType As Integer

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

    Public Sub New(ByVal message As String, ByVal ex As Exception)
        MyBase.New(message, ex)
    End Sub

    Public Sub New(ByVal message As String, _
                ByVal prmResultCode As String, _
                ByVal prmErrCode As String, _
                ByVal prmErrType As Integer, _
                ByVal ex As Exception)

        ' The wrapped exception becomes InnerException, which LogCommon.WriteErrLog logs in place
        ' of this exception's own text.
        MyBase.New(message, ex)
        fResultCode = prmResultCode
        fErrCode = prmErrCode
        fErrType = prmErrType

    End Sub

    ''' <summary>
    ''' GetAbstractDataメソッドのAP通信制御層が設定するSTATUS_RESULTを取得する.
    ''' </summary>
    ''' <value></value>
    ''' <remarks>GetAbstractDataメソッドのAP通信制御層が設定するSTATUS_RESULTを取得する.</remarks>
    Public Property ResultCode() As String
        Get
            Return fResultCode
        End Get
        Set(ByVal Value As String)
            fResultCode = Value
        End Set
    End Property


    ''' <summary>
    '''AP通信制御層 終了コード
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property ErrCode() As String
        Get
            Return fErrCode
        End Get
        Set(ByVal Value As String)
            fErrCode = Value
        End Set
    End Property


    ''' <summary>
    '''取得したエラー種別を設定/取得する.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property ErrType() As Integer
        Get
            Return fErrType
        End Get
        Set(ByVal Value As Integer)
            fErrType = Value
        End Set
    End Property


End Class
