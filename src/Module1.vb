''' <summary>
''' Keeps the application's shared state in module-level globals and moves it between memory, a
''' settings file and the printed page. SysLoad fills the layout, company and calculation settings
''' from SYSTEM.DAT. If any read fails, it resets everything to built-in defaults and rewrites the
''' file through SysSave. SysSave writes the same values in the same order, so the two routines must
''' be changed together. PrinterCondition records the default printer's name, and the Draw routines,
''' called with a PrintPageEventArgs, turn layout coordinates into page coordinates using the shared
''' PrintScale, LeftOffset, TopOffset and TopMargin.
''' </summary>
Module Module1
    ' Constants
    Public Const SOFT_NAME As String = "建築物経営計画書 "
    Public Const VERSION_NO As String = "Version 1.7.2" '1.7.2 20140926 'Label ユーザー名変更
    ' 1.7.1 20110824 GeneralFunc28.vb , GS_Setup.vb ,GeneralFunc25.vb , GeneralFunc11.vb ユーザー名入力対応
    ' 1.7.0 20110824 STGrid 32070に対応　
    ' 1.6.0 20090123 
    ' 1.0.0　2008/07/14
    Public Const SYSDAT As String = "data\SYSTEM.DAT"
    Public Const REGISTRY01 = "Software\ManagePlan"
    Public Const REGISTRY02 = "Software\GS401\DayCnt"
    Public Const REGISTRY01NAME As String = "LisenceKey"
    ''' <summary>
    ''' This is the count of VAT entries used when SYSTEM.DAT cannot be read; it must not exceed 51,
    ''' the number of slots in VAT.
    ''' </summary>
    Public Const KEIKANISSU As Integer = 30
    Public Const YEAR_MAX As Integer = 50 'Add ver1.4.1 2008/04/18
    ' 用紙サイズ別の印刷倍率
    Public Const PrintScaleA4 As Single = 1.0!
    Public Const PrintScaleB4 As Single = 1.226!
    Public Const PrintScaleA3 As Single = 1.414!
    ' Canvacityコントロールで使うフォントの色
    Public FontColor() As System.Drawing.Color = {System.Drawing.Color.Black, System.Drawing.Color.Blue, System.Drawing.Color.Red}

    ' レジストリ書き込み・読み込み用文字列
    Public Const NulStr As String = ""
    Public Const Quotation As Char = """"c
    'プリントタイプ
    Public RunMode As Integer
    ' プリント関連
    Public PrintFlag As Integer
    Public PrintCancel As Integer
    Public PaperSize As String
    ''' <summary>
    ''' Every Draw routine multiplies by this value; SysLoad does not assign it, and while it is
    ''' still 0 every point lands on the offsets.
    ''' </summary>
    Public PrintScale As Single
    ''' <summary>
    ''' LeftMargin and TopMargin are loaded from and saved to SYSTEM.DAT; of the two, only TopMargin
    ''' is read by the drawing code here, and only by DrawKeisen and DrawKeisen3, which scale it by
    ''' PrintScale.
    ''' </summary>
    Public LeftMargin As Single
    Public TopMargin As Single
    ''' <summary>
    ''' The Draw routines add these unscaled to page coordinates; the box and string routines use
    ''' TopOffset vertically, while DrawKeisen and DrawKeisen3 use the scaled TopMargin in its
    ''' place.
    ''' </summary>
    Public LeftOffset As Single
    Public TopOffset As Single
    ' 共通事項データ
    Public DataBackupPath As String
    Public CurrentPrinterName As String
    Public CompanyNamae As String
    Public CompanyAddress As String
    Public CompanyTel As String
    Public CompanyFax As String
    ' システム　ボリューム係数
    Public Keisu01 As Integer
    Public Keisu02 As Integer
    Public Keisu03 As Integer
    Public Keisu04 As Integer
    Public Keisu05 As Integer
    ' ファイル管理用グリッドの選択位置
    Public SelectIndex As Long
    ' 物件Ｍ
    Public Bukkenmei As String
    Public DeleteFlag As Integer
    ' 工事費
    Public RoughConstCostHouse As Long
    Public RoughConstCostEquip As Long
    Public OwnMoneyShare As Long
    ' 1m2、あたりの工事費相当額　（交付金、元金）
    Public KappuGankinHouse As Long
    Public KappuGankinEquip As Long
    Public KappuGankinOwn As Long
    ' 税区分、経過年数、消費税率
    Public Tax_SW As Integer ' 0...含まない、1...含む
    ''' <summary>
    ''' This is the number of VAT entries stored in SYSTEM.DAT; VAT is indexed from 0 to Calc_Year -
    ''' 1, so the value must stay between 0 and 51.
    ''' </summary>
    Public Calc_Year As Integer ' 経過年数（表示年数）
    ''' <summary>
    ''' With upper bound 50 this has 51 slots; with the default Calc_Year of 30, only VAT(0) to
    ''' VAT(29) are read and written.
    ''' </summary>
    Public VAT(50) As Single ' Add ver1.4.1 2008/04/18
    ' 数値書式
    Public NumericFmt(3) As String
    '委員会プリントフラグ
    Public PrintSW(20) As Integer
    ' Add ver1.1.4
    ' システム定数1　無利子融資（国土交通省）
    '   Ｂ４　融資同意にかかる融資申込書
    '　　（１）概算融資額
    '   Ｄ１　融資対象戸数
    Public SetupTable1 As SetupTBL1
    ''' <summary>
    ''' Like the other SetupTBL structures, its fields carry no meaningful names; each field's
    ''' meaning is fixed only by its position in SysLoad's Input sequence and SysSave's Print
    ''' sequence, which must list the same fields in the same order.
    ''' </summary>
    Structure SetupTBL1
        Dim data1 As Double
        Dim data2 As Double
        Dim data3 As Double
        Dim data4 As Double
        Dim data5 As Double
    End Structure
    ' システム定数3　大規模修繕融資
    Public SetupTable3 As SetupTBL3
    Structure SetupTBL3
        Dim data1 As Double
        Dim data2 As Double
        Dim data3 As Double
        Dim data4 As Double
        Dim data5 As Double
        Dim data6 As Double
        Dim data7 As Double
        Dim data8 As Double
        Dim data9 As Double
        Dim data10 As Double
        Dim data11 As Double
        Dim data12 As Double
        Dim data13 As Double
        Dim data14 As Double
        Dim data15 As Double
        Dim data16 As Double
        Dim data17 As Double
        Dim data18 As Double
        Dim data19 As Double
        Dim data20 As Double
        Dim data21 As Double
        Dim data22 As Double
        Dim data23 As Double
        Dim data24 As Double
        Dim data25 As Double
        Dim data26 As Double
    End Structure

    '   １　無利子融資（国土交通省）
    '　　（１）概算融資額
    '   Ｄ２　対象戸数にかかる大規模修繕相当工事費
    Public SetupTable4 As SetupTBL4
    ''' <summary>
    ''' Here data1, data2 and data5 are Integers and the rest are Doubles; Input parses each file
    ''' field into the type of the field it targets.
    ''' </summary>
    Structure SetupTBL4
        Dim data1 As Integer
        Dim data2 As Integer
        Dim data3 As Double
        Dim data4 As Double
        Dim data5 As Integer
        Dim data6 As Double
    End Structure
    '   １　無利子融資（国土交通省）
    '　　（１）全従前居住者等用賃貸住宅の建設事業費Ｂ７〜Ｂ９
    '　　（４）工事仮設費　工事価額×2.5%
    Public SetupTable5 As SetupTBL5
    Structure SetupTBL5
        Dim data1 As Double
        Dim data2 As Double
        Dim data3 As Double
        Dim data4 As Double
        Dim data5 As Double
    End Structure
    '   １　無利子融資（国土交通省）
    '　　（１）概算融資額　Ａ３４
    Public SetupTable6 As SetupTBL6
    Structure SetupTBL6
        Dim data1 As Double
        Dim data2 As Double
        Dim data3 As Double
        Dim data4 As Double
        Dim data5 As Double
        Dim data6 As Double
        Dim data7 As Double
        Dim data8 As Double
        Dim data9 As Double
        Dim data10 As Double
        Dim data11 As Double
        Dim data12 As Double
        Dim data13 As Double
        Dim data14 As Double
    End Structure
    ' ２　交付金用地取得  D４〜E１２
    ' ５　水道分担金     D２１〜E２７
    ' ６　国土交通省施設整備費 D３４〜E３７
    ' 計画図が未作成の場合には仮の対応基準が設定される。
    Public SetupTable7 As SetupTBL7
    ''' <summary>
    ''' Each Double/Integer pair belongs to one numbered item named in the comments above; all eight
    ''' fields default to 0 when SYSTEM.DAT cannot be read.
    ''' </summary>
    Structure SetupTBL7
        ' ２　交付金用地取得  D４〜E１２
        Dim data11 As Double
        Dim data12 As Integer
        ' ５　水道分担金     D２１〜E２７
        Dim data21 As Double
        Dim data22 As Integer
        ' ６　国土交通省施設整備費 D３４〜E３７
        Dim data31 As Double
        Dim data32 As Integer
        ' ７　諸費用
        Dim data41 As Double
        Dim data42 As Integer
    End Structure
    ' 利率設定
    ' add 2011/04/18 ver1.4.0
    ' ６　工期および据置期間 B6~E27
    Public SetupTable8 As SetupTBL8
    ''' <summary>
    ''' There are three pairs, each a construction period followed by a deferment period, as
    ''' SysLoad's fallback assignments show (3 and 5 for each pair).
    ''' </summary>
    Structure SetupTBL8
        Dim data1 As Integer
        Dim data2 As Integer
        Dim data3 As Integer
        Dim data4 As Integer
        Dim data5 As Integer
        Dim data6 As Integer
    End Structure

    ' パスワードマネージャー用定数
    ' PASSWORD KEY（キー値は配布時に設定する）
    Public IDkey As Integer = 0
    Public SubID() As Integer = New Integer(63) {}

    '
    Sub SysLoad()
        Dim i As Integer

        ' Any failure from here on jumps to ErrorHandler, which discards whatever was already
        ' read. Examples are a missing file, a non-numeric field, running out of fields, or a
        ' Calc_Year above 51 overflowing VAT.
        On Error GoTo ErrorHandler
        ' Input splits on commas and line ends alike, so the line grouping SysSave writes does not
        ' matter here; only the field order must match SysSave exactly. Quoted text fields come
        ' back without their quotes.
        FileOpen(1, SYSDAT, OpenMode.Input)
        Input(1, LeftMargin)
        Input(1, TopMargin)
        Input(1, PaperSize)
        Input(1, DataBackupPath)
        Input(1, CompanyNamae)
        Input(1, CompanyAddress)
        Input(1, CompanyTel)
        Input(1, CompanyFax)
        ' 取引工事関連、工事費項目の定数　【計画図】
        Input(1, SetupTable1.data1)
        Input(1, SetupTable1.data2)
        Input(1, SetupTable1.data3)
        Input(1, SetupTable1.data4)
        Input(1, SetupTable1.data5)
        '　大規模修繕融資情報
        Input(1, SetupTable3.data1)
        Input(1, SetupTable3.data2)
        Input(1, SetupTable3.data3)
        Input(1, SetupTable3.data4)
        Input(1, SetupTable3.data5)
        Input(1, SetupTable3.data6)
        Input(1, SetupTable3.data7)
        Input(1, SetupTable3.data8)
        Input(1, SetupTable3.data9)
        Input(1, SetupTable3.data10)
        Input(1, SetupTable3.data11)
        Input(1, SetupTable3.data12)
        Input(1, SetupTable3.data13)
        Input(1, SetupTable3.data14)
        Input(1, SetupTable3.data15)
        Input(1, SetupTable3.data16)
        Input(1, SetupTable3.data17)
        Input(1, SetupTable3.data18)
        Input(1, SetupTable3.data19)
        Input(1, SetupTable3.data20)
        Input(1, SetupTable3.data21)
        Input(1, SetupTable3.data22)
        Input(1, SetupTable3.data23)
        Input(1, SetupTable3.data24)
        Input(1, SetupTable3.data25)
        Input(1, SetupTable3.data26)
        '　1　無利子融資（国土交通省）
        '　　（１）概算融資額
        '   Ｄ２　対象戸数にかかる大規模修繕相当工事費
        Input(1, SetupTable4.data1)
        Input(1, SetupTable4.data2)
        Input(1, SetupTable4.data3)
        Input(1, SetupTable4.data4)
        Input(1, SetupTable4.data5)
        Input(1, SetupTable4.data6)
        '　1　無利子融資（国土交通省）
        '　　（１）概算融資額
        '   Ｄ３〜Ｄ２５ の計算根拠
        '   Ｄ４,Ｄ５,Ｄ８,Ｄ１６,Ｄ２１  仮設費　工事価額×2.5%
        Input(1, SetupTable5.data1)
        Input(1, SetupTable5.data2)
        Input(1, SetupTable5.data3)
        Input(1, SetupTable5.data4)
        Input(1, SetupTable5.data5)
        '　1　無利子融資（国土交通省）
        '　　（１）概算融資額
        '   Ａ３４ 消費税合計額 資材費の1/3として計上
        Input(1, SetupTable6.data1)
        Input(1, SetupTable6.data2)
        Input(1, SetupTable6.data3)
        Input(1, SetupTable6.data4)
        Input(1, SetupTable6.data5)
        Input(1, SetupTable6.data6)
        Input(1, SetupTable6.data7)
        Input(1, SetupTable6.data8)
        Input(1, SetupTable6.data9)
        'Add 2011/07/01
        Input(1, SetupTable6.data10)
        Input(1, SetupTable6.data11)
        Input(1, SetupTable6.data12)
        Input(1, SetupTable6.data13)
        Input(1, SetupTable6.data14)
        '' ２　交付金用地取得  D４〜E１２
        '' ５　水道分担金     D２１〜E２７
        '' ６　国土交通省施設整備費 D３４〜E３７
        '' 計画図が未作成の場合には仮の対応基準が設定される。
        Input(1, SetupTable7.data11)
        Input(1, SetupTable7.data12)
        Input(1, SetupTable7.data21)
        Input(1, SetupTable7.data22)
        Input(1, SetupTable7.data31)
        Input(1, SetupTable7.data32)
        Input(1, SetupTable7.data41)
        Input(1, SetupTable7.data42)

        ' ６　工期および据置期間 B6~E27
        Input(1, SetupTable8.data1)
        Input(1, SetupTable8.data2)
        Input(1, SetupTable8.data3)
        Input(1, SetupTable8.data4)
        Input(1, SetupTable8.data5)
        Input(1, SetupTable8.data6)

        ' 税区分、経過年数、消費税率
        Input(1, Tax_SW)
        ' Calc_Year is read before the rates because it sets the loop count, e.g. a stored 30
        ' means thirty rates follow, filling VAT(0) to VAT(29).
        Input(1, Calc_Year)
        For i = 0 To Calc_Year - 1
            Input(1, VAT(i))
        Next

        FileClose(1)
        ' 起動時チェック
        If PaperSize <> "A4" And PaperSize <> "B4" And PaperSize <> "A3" Then
            PaperSize = "A4"
        End If
        ' Exit Sub keeps the successful path from falling into the handler and resetting
        ' everything to defaults.
        Exit Sub
ErrorHandler:
        ' This releases file number 1 whether or not the failure happened while it was open, so
        ' SysSave below can reuse that number.
        FileClose(1)
        ' Every loaded value is reset, not only those after the failing read, so a partly read
        ' file never leaves a mix of file and default values.
        LeftMargin = 0
        TopMargin = 0
        PaperSize = "A4"
        DataBackupPath = "" ' added 2011/08/31
        CompanyNamae = ""
        CompanyAddress = ""
        CompanyTel = ""
        CompanyFax = ""
        '　工事事項データ
        ' 2012/04/27 設定データはソフト制作時にDefault Valueを入力する
        SetupTable1.data1 = 3
        SetupTable1.data2 = 1
        SetupTable1.data3 = 10
        SetupTable1.data4 = 3
        SetupTable1.data5 = 3
        ' 2012/04/27 設定データはソフト制作時にDefault Valueを入力する
        SetupTable3.data1 = 60
        SetupTable3.data2 = 100
        SetupTable3.data3 = 200
        SetupTable3.data4 = 400
        SetupTable3.data5 = 200
        SetupTable3.data6 = 320
        SetupTable3.data7 = 400
        SetupTable3.data8 = 640
        SetupTable3.data9 = 600
        SetupTable3.data10 = 960
        SetupTable3.data11 = 800
        SetupTable3.data12 = 1280
        SetupTable3.data13 = 1000
        SetupTable3.data14 = 1600
        SetupTable3.data15 = 1200
        SetupTable3.data16 = 1920
        SetupTable3.data17 = 1400
        SetupTable3.data18 = 2240
        SetupTable3.data19 = 1600
        SetupTable3.data20 = 2560
        SetupTable3.data21 = 1800
        SetupTable3.data22 = 2880
        SetupTable3.data23 = 2000
        SetupTable3.data24 = 3200
        SetupTable3.data25 = 200
        SetupTable3.data26 = 320
        '　1　無利子融資（国土交通省）
        '　　（１）概算融資額
        '   Ｄ２　対象戸数にかかる大規模修繕相当工事費
        ' 2012/04/27 設定データはソフト制作時にDefault Valueを入力する
        SetupTable4.data1 = 20
        SetupTable4.data2 = 10
        SetupTable4.data3 = 3
        SetupTable4.data4 = 3
        SetupTable4.data5 = 10
        SetupTable4.data6 = 3
        ' 2012/04/27 設定データはソフト制作時にDefault Valueを入力する
        '　1　無利子融資（国土交通省）
        '　　（１）概算融資額
        '   Ｄ３〜Ｄ２５ の計算根拠
        '   Ｄ４,Ｄ５,Ｄ８,Ｄ１６,Ｄ２１  仮設費　工事価額×2.5%
        ' 2012/04/27 設定データはソフト制作時にDefault Valueを入力する
        SetupTable5.data1 = 1.4
        SetupTable5.data2 = 1.4
        SetupTable5.data3 = 1.7 '1.22 ' 1.7 で検討
        SetupTable5.data4 = 3
        SetupTable5.data5 = 4 '3.4
        ' 2012/04/27 設定データはソフト制作時にDefault Valueを入力する
        '　1　無利子融資（国土交通省）
        '　　（１）概算融資額
        '   Ａ３４ 消費税合計額 資材費の1/3として計上
        ' 2012/04/27 設定データはソフト制作時にDefault Valueを入力する
        SetupTable6.data1 = 0.0008
        SetupTable6.data2 = 0.001
        SetupTable6.data3 = 0.0018
        SetupTable6.data4 = 0.003
        SetupTable6.data5 = 0.004
        SetupTable6.data6 = 0.005
        SetupTable6.data7 = 0.006
        'Add 2011/07/01
        SetupTable6.data8 = 0.1
        SetupTable6.data9 = 0.1
        SetupTable6.data10 = 0.1
        SetupTable6.data11 = 0.1
        SetupTable6.data12 = 0.1
        SetupTable6.data13 = 0.1
        SetupTable6.data14 = 0.1
        ' 2012/04/27 設定データはソフト制作時にDefault Valueを入力する
        ' ２　交付金用地取得  D４〜E１２
        ' ５　水道分担金     D２１〜E２７
        ' ６　国土交通省施設整備費 D３４〜E３７
        '   計画図が未作成の場合には仮の対応基準が設定される
        ' add 2011/04/18 ver1.4.0
        SetupTable7.data11 = 0
        SetupTable7.data12 = 0
        SetupTable7.data21 = 0
        SetupTable7.data22 = 0
        SetupTable7.data31 = 0
        SetupTable7.data32 = 0
        ' add 2011/07/01 ver1.4.2
        SetupTable7.data41 = 0
        SetupTable7.data42 = 0
        ' add 2011/04/18 ver1.4.0
        '   工期および据置期間 B6~E27
        '   得金許計算工期
        SetupTable8.data1 = 3 ' 工期
        SetupTable8.data2 = 5 ' 据置
        '   交付金計算工期
        SetupTable8.data3 = 3 ' 工期
        SetupTable8.data4 = 5 ' 据置
        '   元利金計算工期
        SetupTable8.data5 = 3 ' 工期
        SetupTable8.data6 = 5 ' 据置
        ' 税区分、経過年数、消費税率
        Tax_SW = 1 ' 0...含まない、1...含む
        ' The fallback gives thirty rate slots, each set to 0.
        Calc_Year = KEIKANISSU
        For i = 0 To Calc_Year - 1
            VAT(i) = 0
        Next
        ' This writes the defaults back to SYSTEM.DAT, replacing a missing or damaged file so the
        ' next SysLoad reads it. Because the handler is already active, an error raised inside
        ' SysSave goes on to SysLoad's caller.
        SysSave()
    End Sub
    '
    Sub SysSave()
        ' Output mode truncates the file before writing. Numbers go out through Print with
        ' explicit commas between them. Each text field except PaperSize is wrapped in double
        ' quotes, so a comma inside a company name or address is read back as part of the text.
        Dim i As Integer
        FileOpen(1, SYSDAT, OpenMode.Output)
        Print(1, LeftMargin)
        Print(1, ",")
        Print(1, TopMargin)
        PrintLine(1)
        ' PaperSize is written unquoted; SysLoad keeps it only if it is exactly A4, B4 or A3.
        Print(1, PaperSize)
        PrintLine(1)
        Print(1, """" & DataBackupPath & """")
        PrintLine(1)
        ' Change Ver1.4.1 2008/04/18
        Print(1, """" & CompanyNamae & """")
        PrintLine(1)
        Print(1, """" & CompanyAddress & """")
        PrintLine(1)
        Print(1, """" & CompanyTel & """")
        PrintLine(1)
        Print(1, """" & CompanyFax & """")
        PrintLine(1)
        ' 工事費
        Print(1, SetupTable1.data1)
        Print(1, ",") : Print(1, SetupTable1.data2)
        Print(1, ",") : Print(1, SetupTable1.data3)
        Print(1, ",") : Print(1, SetupTable1.data4)
        Print(1, ",") : Print(1, SetupTable1.data5)
        ' 工事概要
        PrintLine(1)
        Print(1, SetupTable3.data1)
        Print(1, ",") : Print(1, SetupTable3.data2)
        Print(1, ",") : Print(1, SetupTable3.data3)
        Print(1, ",") : Print(1, SetupTable3.data4)
        PrintLine(1)
        Print(1, SetupTable3.data5)
        Print(1, ",") : Print(1, SetupTable3.data6)
        Print(1, ",") : Print(1, SetupTable3.data7)
        Print(1, ",") : Print(1, SetupTable3.data8)
        Print(1, ",") : Print(1, SetupTable3.data9)
        Print(1, ",") : Print(1, SetupTable3.data10)
        Print(1, ",") : Print(1, SetupTable3.data11)
        Print(1, ",") : Print(1, SetupTable3.data12)
        Print(1, ",") : Print(1, SetupTable3.data13)
        Print(1, ",") : Print(1, SetupTable3.data14)
        Print(1, ",") : Print(1, SetupTable3.data15)
        Print(1, ",") : Print(1, SetupTable3.data16)
        Print(1, ",") : Print(1, SetupTable3.data17)
        Print(1, ",") : Print(1, SetupTable3.data18)
        Print(1, ",") : Print(1, SetupTable3.data19)
        Print(1, ",") : Print(1, SetupTable3.data20)
        Print(1, ",") : Print(1, SetupTable3.data21)
        Print(1, ",") : Print(1, SetupTable3.data22)
        Print(1, ",") : Print(1, SetupTable3.data23)
        Print(1, ",") : Print(1, SetupTable3.data24)
        Print(1, ",") : Print(1, SetupTable3.data25)
        Print(1, ",") : Print(1, SetupTable3.data26)
        PrintLine(1)
        ' 融資情報１
        Print(1, SetupTable4.data1)
        Print(1, ",") : Print(1, SetupTable4.data2)
        Print(1, ",") : Print(1, SetupTable4.data3)
        Print(1, ",") : Print(1, SetupTable4.data4)
        Print(1, ",") : Print(1, SetupTable4.data5)
        Print(1, ",") : Print(1, SetupTable4.data6)
        PrintLine(1)
        Print(1, SetupTable5.data1)
        Print(1, ",") : Print(1, SetupTable5.data2)
        Print(1, ",") : Print(1, SetupTable5.data3)
        Print(1, ",") : Print(1, SetupTable5.data4)
        Print(1, ",") : Print(1, SetupTable5.data5)
        PrintLine(1)
        Print(1, SetupTable6.data1)
        Print(1, ",") : Print(1, SetupTable6.data2)
        Print(1, ",") : Print(1, SetupTable6.data3)
        Print(1, ",") : Print(1, SetupTable6.data4)
        Print(1, ",") : Print(1, SetupTable6.data5)
        Print(1, ",") : Print(1, SetupTable6.data6)
        Print(1, ",") : Print(1, SetupTable6.data7)
        PrintLine(1)
        Print(1, SetupTable6.data8)
        Print(1, ",") : Print(1, SetupTable6.data9)
        Print(1, ",") : Print(1, SetupTable6.data10)
        Print(1, ",") : Print(1, SetupTable6.data11)
        Print(1, ",") : Print(1, SetupTable6.data12)
        Print(1, ",") : Print(1, SetupTable6.data13)
        Print(1, ",") : Print(1, SetupTable6.data14)
        PrintLine(1)
        Print(1, SetupTable7.data11)
        Print(1, ",") : Print(1, SetupTable7.data12)
        Print(1, ",") : Print(1, SetupTable7.data21)
        Print(1, ",") : Print(1, SetupTable7.data22)
        Print(1, ",") : Print(1, SetupTable7.data31)
        Print(1, ",") : Print(1, SetupTable7.data32)
        Print(1, ",") : Print(1, SetupTable7.data41)
        Print(1, ",") : Print(1, SetupTable7.data42)
        PrintLine(1)
        Print(1, SetupTable8.data1)
        Print(1, ",") : Print(1, SetupTable8.data2)
        Print(1, ",") : Print(1, SetupTable8.data3)
        Print(1, ",") : Print(1, SetupTable8.data4)
        Print(1, ",") : Print(1, SetupTable8.data5)
        Print(1, ",") : Print(1, SetupTable8.data6)
        PrintLine(1)
        Print(1, Tax_SW)
        Print(1, ",") : Print(1, Calc_Year)
        Print(1, ",")
        ' Calc_Year is written before the rates so SysLoad knows how many to read, and the i <
        ' Calc_Year - 1 test keeps a comma off the last rate. For example, Tax_SW 1 with Calc_Year
        ' 3 writes 1,3, followed by the three rates joined by two commas.
        For i = 0 To Calc_Year - 1
            Print(1, VAT(i))
            If i < Calc_Year - 1 Then
                Print(1, ",")
            End If
        Next

        ' There is no error handling here, so a failure to open or write is raised to the caller.
        FileClose(1)
    End Sub
    '
    Function PrinterCondition() As Boolean
        ' A new PrintDocument starts out on the system default printer, so its PrinterName is that
        ' printer's name. The function returns False and clears CurrentPrinterName only when the
        ' name equals the exact Japanese text tested below; any other name is stored and returns
        ' True.
        Dim printerName As String

        '現在のプリンタ名を取得する
        Dim docPrinter As New System.Drawing.Printing.PrintDocument
        printerName = docPrinter.PrinterSettings.PrinterName

        PrinterCondition = True
        If printerName = "<既定のプリンタなし>" Then
            PrinterCondition = False
            CurrentPrinterName = ""
        Else
            CurrentPrinterName = printerName
        End If
    End Function
    '
    Sub NotSetPrinter()
        ' This only displays the warning. The message-box result is discarded and nothing is
        ' stopped here, so the caller must end the work itself.
        Dim i As Integer
        i = MsgBox("プリンタードライバーがインストールされてない可能性があります。作業を中止します。", MsgBoxStyle.Exclamation, "エラー！")
    End Sub
    '
    Sub DrawKeisen(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
        ' This draws one solid black line with a 0.1-wide pen. X is LeftOffset plus the scaled
        ' coordinate; Y is the scaled TopMargin plus the scaled coordinate, with no TopOffset.
        ' Example with PrintScale 1.226, LeftOffset 10, TopMargin 5, x1 100, y1 50: the start
        ' point is (132.6, 67.43).
        Dim grayPen As System.Drawing.Pen

        'ペンを作成する
        grayPen = New System.Drawing.Pen(System.Drawing.Color.Black, 0.1!)
        '点線(実線)
        grayPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        'ラインを描く
        e.Graphics.DrawLine(grayPen, LeftOffset + x1 * PrintScale, TopMargin * PrintScale + y1 * PrintScale, LeftOffset + x2 * PrintScale, TopMargin * PrintScale + y2 * PrintScale)
        grayPen.Dispose()
    End Sub

    ''' <summary>
    ''' This uses the same transformation as DrawKeisen but a 0.3-wide pen, giving a heavier rule.
    ''' </summary>
    Sub DrawKeisen3(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
        Dim grayPen As System.Drawing.Pen

        'ペンを作成する
        grayPen = New System.Drawing.Pen(System.Drawing.Color.Black, 0.3!)
        '点線(実線)
        grayPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        'ラインを描く
        e.Graphics.DrawLine(grayPen, LeftOffset + x1 * PrintScale, TopMargin * PrintScale + y1 * PrintScale, LeftOffset + x2 * PrintScale, TopMargin * PrintScale + y2 * PrintScale)
        grayPen.Dispose()
    End Sub

    ''' <summary>
    ''' This draws the rectangle with corners (x1, y1) and (x2, y2) as four lines: top at y1, bottom
    ''' at y2, left at x1, right at x2. Unlike DrawKeisen, Y is TopOffset plus the scaled
    ''' coordinate, so TopMargin plays no part; with TopOffset 20, PrintScale 1 and y1 30, the top
    ''' edge lies at 50.
    ''' </summary>
    Sub DrawKeisenBox(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
        Dim grayPen As System.Drawing.Pen

        'ペンを作成する
        grayPen = New System.Drawing.Pen(System.Drawing.Color.Black, 0.1!)
        '点線(実線)
        grayPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        'ラインを描く
        e.Graphics.DrawLine(grayPen, LeftOffset + x1 * PrintScale, TopOffset + y1 * PrintScale, LeftOffset + x2 * PrintScale, TopOffset + y1 * PrintScale)
        e.Graphics.DrawLine(grayPen, LeftOffset + x1 * PrintScale, TopOffset + y2 * PrintScale, LeftOffset + x2 * PrintScale, TopOffset + y2 * PrintScale)
        e.Graphics.DrawLine(grayPen, LeftOffset + x1 * PrintScale, TopOffset + y1 * PrintScale, LeftOffset + x1 * PrintScale, TopOffset + y2 * PrintScale)
        e.Graphics.DrawLine(grayPen, LeftOffset + x2 * PrintScale, TopOffset + y1 * PrintScale, LeftOffset + x2 * PrintScale, TopOffset + y2 * PrintScale)
        grayPen.Dispose()
    End Sub

    ''' <summary>
    ''' This is the box version with the 0.3-wide pen; the coordinates are computed exactly as in
    ''' DrawKeisenBox.
    ''' </summary>
    Sub DrawKeisenBox3(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
        Dim grayPen As System.Drawing.Pen

        'ペンを作成する
        grayPen = New System.Drawing.Pen(System.Drawing.Color.Black, 0.3!)
        '点線(実線)
        grayPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        'ラインを描く
        e.Graphics.DrawLine(grayPen, LeftOffset + x1 * PrintScale, TopOffset + y1 * PrintScale, LeftOffset + x2 * PrintScale, TopOffset + y1 * PrintScale)
        e.Graphics.DrawLine(grayPen, LeftOffset + x1 * PrintScale, TopOffset + y2 * PrintScale, LeftOffset + x2 * PrintScale, TopOffset + y2 * PrintScale)
        e.Graphics.DrawLine(grayPen, LeftOffset + x1 * PrintScale, TopOffset + y1 * PrintScale, LeftOffset + x1 * PrintScale, TopOffset + y2 * PrintScale)
        e.Graphics.DrawLine(grayPen, LeftOffset + x2 * PrintScale, TopOffset + y1 * PrintScale, LeftOffset + x2 * PrintScale, TopOffset + y2 * PrintScale)
        grayPen.Dispose()
    End Sub

    '任意の位置に文字列を描画します
    '（改行文字などは表示されません。'\r'や'\n'は、"●"などに置き換えられることがあります）
    Sub DrawLeftStr(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal str As String, ByVal x0 As Single, ByVal y0 As Single, _
                    ByVal h As Single, ByVal n As Integer, ByVal c As Integer)
        ' This left-aligns str at x0 and centres it vertically in a band of height h starting at
        ' y0, both scaled by PrintScale; n is the font size in points. Y = TopOffset + y0*scale +
        ' h*scale/2 - fontHeight/2, e.g. y0 100, h 20, scale 1 and font height 14 give 103. With h
        ' = 0 the font height is taken as 0 too, so the text's top edge sits at y0.
        Dim fnt As System.Drawing.Font, fntHeight As Single
        Dim drawBrush As System.Drawing.SolidBrush

        'ブラシを作成する
        drawBrush = New SolidBrush(FontColor(c))
        'フォントを作成する
        fnt = New System.Drawing.Font("ＭＳ Ｐゴシック", n, System.Drawing.FontStyle.Regular)

        'フォントの高さを求める
        If h = 0 Then
            fntHeight = h
        Else
            ' GetHeight with the page's Graphics gives the line spacing in that device's units, so
            ' the centring matches the surface being printed.
            fntHeight = fnt.GetHeight(e.Graphics)
        End If

        '描画する
        e.Graphics.DrawString(str, fnt, drawBrush, _
            LeftOffset + x0 * PrintScale, _
            TopOffset + (y0 * PrintScale + h * PrintScale / 2 - fntHeight / 2))
        fnt.Dispose()
        drawBrush.Dispose()

    End Sub

    '任意の位置に文字列を描画します
    Sub DrawMidStr(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal str As String, ByVal x0 As Single, ByVal y0 As Single, _
                   ByVal w As Single, ByVal h As Single, ByVal n As Integer, ByVal c As Integer)
        ' This centres str in the box of width w and height h at (x0, y0). MeasureString supplies
        ' the drawn width, and X = LeftOffset + x0*scale + w*scale/2 - width/2; e.g. x0 50, w 40,
        ' scale 1 and width 24 give 58 plus LeftOffset. Vertical placement, including the h = 0
        ' case, follows DrawLeftStr.
        Dim fnt As System.Drawing.Font, fntHeight As Single
        Dim drawBrush As System.Drawing.SolidBrush
        Dim sizeF As New System.Drawing.SizeF

        'ブラシを作成する
        drawBrush = New SolidBrush(FontColor(c))
        'フォントを作成する
        fnt = New System.Drawing.Font("ＭＳ Ｐゴシック", n, System.Drawing.FontStyle.Regular)

        '文字列の高さを求める
        If h = 0 Then
            fntHeight = h
        Else
            fntHeight = fnt.GetHeight(e.Graphics)
        End If

        '文字列がしめる大きさを計算する
        sizeF = e.Graphics.MeasureString(str, fnt)

        '描画する
        e.Graphics.DrawString(str, fnt, drawBrush, _
           LeftOffset + (x0 * PrintScale + w * PrintScale / 2 - sizeF.Width / 2), TopOffset + (y0 * PrintScale + h * PrintScale / 2 - fntHeight / 2))
        fnt.Dispose()
        drawBrush.Dispose()
    End Sub
    '任意の位置に文字列を描画します
    Sub DrawRightStr(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal str As String, ByVal x0 As Single, ByVal y0 As Single, _
                    ByVal h As Single, ByVal n As Integer, ByVal c As Integer)
        ' This right-aligns str so that its measured width ends at x0: X = LeftOffset + x0*scale -
        ' width, e.g. x0 200, scale 1 and width 36 give 164 plus LeftOffset. Vertical placement
        ' matches DrawLeftStr. Unlike the other two string routines, it uses the fixed-pitch ＭＳ
        ' ゴシック, where every character has the same width, so right-aligned figures of equal length
        ' line up.
        Dim fnt As System.Drawing.Font, fntHeight As Single
        Dim drawBrush As System.Drawing.SolidBrush
        Dim sizeF As New System.Drawing.SizeF

        'ブラシを作成する
        drawBrush = New SolidBrush(FontColor(c))
        'フォントを作成する
        fnt = New System.Drawing.Font("ＭＳ ゴシック", n, System.Drawing.FontStyle.Regular)

        'フォントの高さを求める
        If h = 0 Then
            fntHeight = h
        Else
            fntHeight = fnt.GetHeight(e.Graphics)
        End If

        '文字列がしめる大きさを計算する
        sizeF = e.Graphics.MeasureString(str, fnt)

        '描画する
        e.Graphics.DrawString(str, fnt, drawBrush, _
            LeftOffset + (x0 * PrintScale - sizeF.Width), TopOffset + (y0 * PrintScale + h * PrintScale / 2 - fntHeight / 2))
        fnt.Dispose()
        drawBrush.Dispose()
    End Sub
End Module
