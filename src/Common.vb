Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Reflection
Imports System.Text
Imports System.Globalization
Imports System.IO

''' <summary>
''' Shared helpers only. The private constructor prevents instances.
''' </summary>
Public Class Common

    ' GetPrivateProfileString and WritePrivateProfileString are KERNEL32's INI calls; here the
    ' stand-in of stubs/Kernel32Ini serves them, since a Windows DLL can't be loaded.

    Private Sub New()
    End Sub

    ''' <summary>
    ''' iniファンクション(GET)
    ''' </summary>
    ''' <param name="prmSection">project</param>
    ''' <param name="prmKeyName">key</param>
    ''' <param name="prmDefaults">default</param>
    ''' <param name="prmFilename">file name</param>
    ''' <returns>Keyの文字列</returns>
    Public Shared Function GetIni(ByVal prmSection As String, ByVal prmKeyName As String, ByVal prmDefaults As String, ByVal prmFilename As String) As String

        ' The buffer is 255 characters. The API copies at most 254 of them and adds a terminating
        ' null, and the text before that null is the value.
        Dim dmyResult As New System.String(Chr(32), 255)

        GetIni = Nothing
        GetPrivateProfileString(prmSection, prmKeyName, prmDefaults, dmyResult, Len(dmyResult), prmFilename)
        GetIni = Left(dmyResult, InStr(dmyResult, vbNullChar) - 1)
    End Function

    ''' <summary>
    ''' iniファンクション(PUT)
    ''' </summary>
    ''' <param name="prmSection">project</param>
    ''' <param name="prmKeyName">key</param>
    ''' <param name="prmValue">value</param>
    ''' <param name="prmFilename">file name</param>
    Public Shared Sub PutIni(ByVal prmSection As String, ByVal prmKeyName As String, ByVal prmValue As String, ByVal prmFilename As String)
        WritePrivateProfileString(prmSection, prmKeyName, prmValue, prmFilename)
    End Sub

    ''' <summary>
    ''' 特殊文字変換関数(文字列)
    ''' </summary>
    ''' <remarks> 　行送り：　　&CrLf; 
    ''' 　ダブルコーテーション：　&Chr(34);
    ''' 　バックスラッシュ：　　&Yen;
    ''' 　実行フォルダ：　&ZenteviaDir;
    ''' </remarks>
    ''' <param name="prmString">変換する文字列</param>
    ''' <returns>String</returns>
    Public Shared Function SpecialCharacterStringReplace(ByVal prmString As String) As String

        Dim strReturn As String = String.Empty


        Try
            ' Concatenating with "" turns Nothing into an empty string. Any exception returns an
            ' empty string.
            strReturn = prmString & ""
            ' Replacements are case-sensitive. &ZenteviaDir; is replaced last, so the inserted
            ' folder path is not scanned for the other tokens.
            strReturn = Replace(strReturn, "&CrLf;", vbCrLf)
            strReturn = Replace(strReturn, "&Chr(34);", Chr(34))
            strReturn = Replace(strReturn, "&Yen;", "\"c)
            strReturn = Replace(strReturn, "&ZenteviaDir;", GetAppPath())

        Catch ex As Exception
            strReturn = ""

        Finally
            SpecialCharacterStringReplace = strReturn
        End Try

    End Function

    ''' <summary>
    ''' 特殊文字変換関数(整数値)
    ''' </summary>
    ''' <remarks> 　行送り：　　&CrLf; 
    ''' 　ダブルコーテーション：　&Chr(34);
    ''' 　バックスラッシュ：　　&Yen;
    ''' 　実行フォルダ：　&ZenteviaDir;
    ''' </remarks>
    ''' <param name="prmString">変換する文字列</param>
    ''' <remarks>変換した結果、数値に変換できない場合は戻り値に指定回答を返す</remarks>
    ''' <returns>Integer</returns>
    Public Shared Function SpecialCharacterStringReplace(ByVal prmString As String, ByVal prmErrorReturnValue As Integer) As Integer

        Dim strReturn As String
        Dim intReturn As Integer


        Try
            strReturn = prmString & ""
            strReturn = Replace(strReturn, "&CrLf;", vbCrLf)
            strReturn = Replace(strReturn, "&Chr(34);", Chr(34))
            strReturn = Replace(strReturn, "&Yen;", "\"c)
            strReturn = Replace(strReturn, "&ZenteviaDir;", GetAppPath)
            ' CInt rounds to the nearest even integer, so "2.5" gives 2 and "3.5" gives 4. Text
            ' that is not numeric or is outside Integer range returns prmErrorReturnValue.
            intReturn = CInt(strReturn)

        Catch ex As Exception
            intReturn = prmErrorReturnValue

        Finally
            SpecialCharacterStringReplace = intReturn
        End Try

    End Function

    ''' <summary>
    ''' 文字列日付形式変換関数
    ''' </summary>
    ''' <param name="prmFormat">変換する日付の形式（""内に入力）</param>
    ''' <param name="prmDate">変換する日付</param>
    ''' <returns>String</returns>
    Public Shared Function FormatDate(ByVal prmFormat As String, ByVal prmDate As Date) As String

        Try
            FormatDate = prmDate.ToString(prmFormat)
        Catch ex As Exception
            Throw New OriginalException(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' NULL値空白変換関数
    ''' </summary>
    ''' <param name="Value">対象変数</param>
    Public Shared Function NullChange(ByVal Value As Object) As String

        If IsBlank(Value) = True Then
            NullChange = String.Empty
        Else
            NullChange = Value.ToString()
        End If

    End Function

    ''' <summary>
    ''' NULL値数値変換関数
    ''' </summary>
    ''' <param name="Value">対象変数</param>
    ''' <param name="objNullValue">変換文字列</param>
    Public Shared Function NullToNumber(ByVal Value As Object, Optional ByVal objNullValue As Object = 0) As Object

        If IsBlank(Value) = True Then
            NullToNumber = objNullValue
        Else
            ' The value is returned unchanged and is not converted to a number. Only blank input
            ' is replaced by objNullValue.
            NullToNumber = Value
        End If

    End Function

    ''' <summary>
    ''' 空白チェック関数
    ''' </summary>
    ''' <param name="Data">対象数値（オブジェクト変数）</param>
    ''' <returns>True:ブランク　false:ブランク以外</returns>
    Public Shared Function IsBlank(ByVal Data As Object) As Boolean

        ' Nothing is tested first, so the later ToString call never runs on a null reference.
        ' "Null" and "undefined" match only as exact, case-sensitive strings. Text made only of
        ' whitespace also counts as blank.
        If Data Is Nothing Then
            Return True
        ElseIf IsDBNull(Data) Then
            Return True
        ElseIf Data Is DBNull.Value Then
            Return True
        ElseIf "Null".Equals(Data) Then
            Return True
        ElseIf "undefined".Equals(Data) Then
            Return True
        ElseIf String.Empty.Equals(Data) Then
            Return True
        ElseIf Trim(Data.ToString()) = "" Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' NULL文字除去関数
    ''' </summary>
    ''' <param name="dmy">対象文字列（参照渡し）</param>
    ''' <returns>String</returns>
    Public Shared Function DelNull(ByRef dmy As String) As String

        Dim intLen As Integer

        ' Returns the text before the first null character, or the whole string when there is
        ' none. dmy itself is left unchanged.
        intLen = InStr(dmy, vbNullChar)        'NULL文字を探す
        'NULLがある場合は文字列左からNULL文字まで切り出す
        'Nullがない場合はそのまま
        Return If(intLen = 0, dmy, Left(dmy, intLen - 1))

    End Function

	''' <summary>
	''' 実行フォルダ取得関数
	''' </summary>
	''' <returns>String</returns>
	Public Shared Function GetAppPath() As String

		' Returns the folder of the assembly that contains this class, not the current working
		' directory.
		Return Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

	End Function

	''' <summary>
	''' フォルダ接続関数
	''' </summary>
	''' <param name="prmPath1">ベースパス</param>
	''' <param name="prmPath2">追加パス</param>
	''' <returns>String</returns>
	Public Shared Function Combine(ByVal prmPath1 As String, ByVal prmPath2 As String) As String

        Dim strPrmPath2 As String = prmPath2

        ' Path.Combine returns the second path alone when it starts with a separator, so one
        ' leading separator is removed. For example, "C:\Tool" and "\data" give "C:\Tool\data".
        If prmPath2.StartsWith(System.IO.Path.DirectorySeparatorChar.ToString) Then
            strPrmPath2 = prmPath2.Remove(0, 1)
        End If

		Return Path.Combine(prmPath1, strPrmPath2)

	End Function

	''' <summary>
	''' System.Textの文字コード取得関数
	''' </summary>
	''' <returns>System.Text.Encoding</returns>
	Public Shared Function GetSysEncode() As System.Text.Encoding

		Return System.Text.Encoding.GetEncoding(CultureInfo.CurrentCulture.TextInfo.ANSICodePage)

	End Function

	''' <summary>
	''' 桁区切り記号取得関数
	''' </summary>
	''' <returns>String</returns>
	Public Shared Function GetDelimitationMark() As String

		Dim strMark As String = NumberFormatInfo.CurrentInfo.NumberGroupSeparator

		Return strMark

	End Function

	''' <summary>
	''' 小数点記号取得関数
	''' </summary>
	''' <returns>String</returns>
	Public Shared Function GetDecimalMark() As String

		Dim strMark As String = NumberFormatInfo.CurrentInfo.NumberDecimalSeparator

		Return strMark

	End Function

	''' <summary>
	''' 数値入力チェック関数
	''' </summary>
	''' <param name="strInputText">入力文字列</param>
	''' <param name="dblMin">最小値</param>
	''' <param name="dblMax">最大値</param>
	''' <param name="intDecimalFigure">小数点以下の桁数</param>
	''' <returns>0:未入力　1:数値以外　2:小数桁数超過　3:値域外　-1:正常</returns>
	Public Shared Function pintInput_Check( _
					ByVal strInputText As String, _
					ByRef dblMin As Double, _
					ByRef dblMax As Double, _
					Optional ByRef intDecimalFigure As Short = 0) As Integer

		Dim strDecimalMark As String

		' The checks run in order and the first failure is returned. dblMin, dblMax and
		' intDecimalFigure are only read here.
		strDecimalMark = GetDecimalMark()

        If strInputText = String.Empty Then                'ノーチェック

            Return 0
        
        ElseIf (Not (IsNumeric(strInputText))) Then     '数値チェック

            Return 1
		
        ElseIf intDecimalFigure = 0 Then                '小数点以下の桁数チェック

            ' When no decimals are allowed, any decimal mark fails, even in "5.0".
            If InStr(strInputText, strDecimalMark) > 0 Then

                Return 2
            End If
	
        Else
            ' The number of decimals is the length minus the position of the mark. "12.345" has
            ' the mark at 3 of 6, giving 3 decimals, so it returns 2 when intDecimalFigure is 2.
            If (InStr(strInputText, strDecimalMark) > 0) And _
                (Len(strInputText) - InStr(strInputText, strDecimalMark) > intDecimalFigure) Then

                Return 2
            End If
		   
	    End If
		
		' IsNumeric has already passed, so CDbl succeeds here. Both bounds are inclusive.
		If (CDbl(strInputText) > dblMax) Or (CDbl(strInputText) < dblMin) Then

            Return 3            '値域チェック
        Else
            Return -1
        End If
		
	End Function

    ''' <summary>
    ''' オブジェクト解放処理
    ''' </summary>
    ''' <param name="prmobjTargetObject">オブジェクト</param>
    ''' <returns>成功時True</returns>
    Public Shared Function ExecuteObjectClosing(ByVal prmobjTargetObject As Object) As Boolean
        Try
            ' Option Strict Off lets Close bind late. An object without Close, or one whose Close
            ' throws, returns False.
            prmobjTargetObject.Close()
            prmobjTargetObject = Nothing
            Return True
        Catch ex As Exception
            prmobjTargetObject = Nothing
            Return False
        End Try
    End Function
End Class
