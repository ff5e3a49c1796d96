' Declares the entry points of a native library for product-key entry and checking, day-count
' checks, registry storage, path and login-name queries, and file time stamps, together with the
' constants and structures passed to them. Callers choose an operation by passing one of these
' constants as a selector argument such as Functions, Key, Type or Figure. Results come back as
' integer return codes or through ByRef arguments and arrays the library can fill.
Option Strict Off
Option Explicit On

Module mmagicF
	
	' 全てのエラーで見る必要あり mfInitial()
	' (  0) : バージョン 1.3
	' (268435456) : バージョン 1.4 or 1.5
	Public Const MF_VERSION_13 As Integer = 0
	Public Const MF_VERSION_14 As Integer = 268435456
	
	Public Const MF_SUCCESS As Integer = 0 ' 成功
	Public Const MF_FAILURE As Integer = - 1 ' 失敗
	
	'  mfShowInputBox ' 32 or 24 bit ID 取り出し用
	Public Const MF_24 As Integer = 0
	Public Const MF_32 As Integer = 1
	
	Public Const MF_OK As Integer = 1
	Public Const MF_CANCEL As Integer = 2
	
	'  mfShowInputBox
	Public Const MF_ID_BUFF24 As Integer = 24
	Public Const MF_ID_BUFF32 As Integer = 32
	
	' mfOperateRegData ' キーとなる定数
	Public Const MF_ROOT As Integer = 1
	Public Const MF_CURRENT_CONFIG As Integer = 2
	Public Const MF_CURRENT_USER As Integer = 3
	Public Const MF_LOCAL_MACHINE As Integer = 4
	Public Const MF_USER As Integer = 5
	Public Const MF_NOTHING_REG_KEY As Integer = 8 ' 存在しないキーをアクセスした場合のエラー
	Public Const MF_SIZE_ERR As Integer = - 2 '  バッファのＳｉｚｅが小さい場合のエラー
	
	' mfOperateRegData
	Public Const MF_REG_WRITE As Integer = 1
	Public Const MF_REG_READ As Integer = 2
	Public Const MF_REG_READ_SIZE As Integer = 2
	
	' mfOperateRegData
	Public Const MF_REG_TYPE_SZ As Integer = 1
	Public Const MF_REG_TYPE_BINARY As Integer = 3
	
	''' <summary>
	''' Selectors for the Functions argument of mfCheckDays.
	''' </summary>
	Public Const MF_GET_DAYS As Integer = 1
	Public Const MF_CHECK_DAYS As Integer = 2
	
	Public Const MF_DAYS_SIZE As Integer = 15
	
	''' <summary>
	''' Selectors for the nFunction argument of mfGetWindowsPath.
	''' </summary>
	Public Const MF_WINDOWS_PATH As Integer = 1
	Public Const MF_SYSTEM_PATH As Integer = 2
	
	Public Const MF_MAX_PATH As Integer = 259
	
	
	''' <summary>
	''' Passed ByRef to mfInitial so the library can write nVersion, which is then compared with
	''' MF_VERSION_13 and MF_VERSION_14.
	''' </summary>
	Public Structure MF_INITIAL
		Dim nVersion As Integer
	End Structure
	
	''' <summary>
	''' Declared as IntPtr rather than Integer, so the return value is pointer-sized and is 8 bytes
	''' in a 64-bit process.
	''' </summary>
	Declare Function mfInitial Lib "mmagic1F.dll" (ByRef pInitial As MF_INITIAL) As IntPtr
	
	
	Declare Function mfCheckDays Lib "mmagic1F.dll" (ByVal Functions As Integer, ByVal Time1() As Byte, ByVal Time2() As Byte, ByVal ID As Integer, ByVal SubID() As Integer) As Integer
	
	
	Declare Function mfCheckKey Lib "mmagic1F.dll" (ByVal Figure As Integer, ByVal ID As Integer, ByVal SubID() As Integer, ByVal ProductKey As String) As Boolean
	
	
	''' <summary>
	''' Size is ByRef so the library can hand a length back through it, while Data is the byte
	''' buffer that is written or read.
	''' </summary>
	Declare Function mfOperateRegData Lib "mmagic1F.dll" (ByVal Functions As Integer, ByVal Key As Integer, ByVal SubKey As String, ByVal Name As String, ByVal Type As Integer, ByVal Data() As Byte, ByRef Size As Integer) As Integer
	
	
	Declare Function mfShowInputBox Lib "mmagic1F.dll" (ByVal Title As String, ByVal Msg As String, ByVal Figure As Integer, ByVal ProductKey As String) As Integer
	
	
	Declare Function mfWriteCode Lib "mmagic1F.dll" (ByVal Key As Integer, ByVal SubKey As String, ByVal Name As String, ByVal Reserved As Integer, ByVal ProductKey As String, ByVal ID As Integer, ByVal SubID() As Integer) As Integer
	
	
	Declare Function mfReadCode Lib "mmagic1F.dll" (ByVal Key As Integer, ByVal SubKey As String, ByVal Name As String, ByVal Reserved As Integer, ByVal Figure As Integer, ByVal ProductKey As String, ByVal ID As Integer, ByVal SubID() As Integer) As Integer
	
	
	''' <summary>
	''' pBuffer is ByRef, so the library can read and update the value through it during the call.
	''' </summary>
	Declare Function mfGetLongFileName Lib "mmagic1F.dll" (ByVal lpszShortPath As String, ByVal lpszLongPath As String, ByRef pBuffer As Integer) As Integer
	
	
	Declare Function mfGetLoginName Lib "mmagic1F.dll" (ByVal szLoginName As String) As Integer
	
	Declare Function mfGetShortFileName Lib "mmagic1F.dll" (ByVal lpszLongPath As String, ByVal lpszShortPath As String, ByRef pBuffer As Integer) As Integer
	
	
	Declare Function mfGetTempFileName Lib "mmagic1F.dll" (ByVal lpszFileName As String) As Integer
	
	
	Declare Function mfGetWindowsPath Lib "mmagic1F.dll" (ByVal nFunction As Integer, ByVal lpszPath As String) As Integer
	
	
	''' <summary>
	''' Field order and the Short types must stay as they are, because the structure is marshaled
	''' field by field to the library. It is passed ByRef, so the time functions below can read it
	''' for MF_SET_TIME or fill it for MF_GET_TIME.
	''' </summary>
	Public Structure SYSTEMTIME
		Dim wYear As Short
		Dim wMonth As Short
		Dim wDayOfWeek As Short
		Dim wDay As Short
		Dim wHour As Short
		Dim wMinute As Short
		Dim wSecond As Short
		Dim wMilliseconds As Short
	End Structure
	
	' マジック関数群 : SYSTEMTIME 関連
	
	Public Const MF_SET_TIME As Integer = 1
	Public Const MF_GET_TIME As Integer = 2
	
	Declare Function mfOperateCreateTime Lib "mmagic1F.dll" (ByVal Functions As Integer, ByVal FileName As String, ByRef CreateTime As SYSTEMTIME) As Integer
	
	Declare Function mfOperateWriteTime Lib "mmagic1F.dll" (ByVal Functions As Integer, ByVal FileName As String, ByRef WriteTime As SYSTEMTIME) As Integer
End Module
