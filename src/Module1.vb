' Holds the shared state of a log program and the routines that load its data and print postcards
' from it. data_read turns each line of klog.csv into a row of Form2.ListView1, and data_set
' copies the raw lines into Form1.List1; both run only after GetCntCSV finds at least two fields
' in the first line. layout_read pulls the card layout from klog.ini through GetINIValue into the
' INF_, YOU_, TMP_TXT and LINE fields. print_proc then copies one row of Form6.ListView1 into the
' YOU_ and sv_ fields and prints it through SAMPLE_PRINT or PRINT_EDIT, which place every item
' with Locate and draw_line on the single shared Printer object, so layout_read has to run first
' for the saved layout to take effect.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Compatibility
Module Module1
    Public win_pos As String
    Public lv1_inx_cnt As Short
    ''' <summary>
    ''' Filled by data_read for each CSV line it loads, so after the loop they hold the values of
    ''' the last line; print_proc also overwrites sv_ed_time, sv_r_rst, sv_qsl_s and sv_qsl_r from
    ''' the row it prints.
    ''' </summary>
    Public sv_ymd As String
    Public sv_st_time As String
    Public sv_ed_time As String
    Public sv_call As String
    Public sv_send_freq As String
    Public sv_power As String
    Public sv_send_type As String
    Public sv_recive_freq As String
    Public sv_recive_type As String
    Public sv_qra As String
    Public sv_qth As String
    Public sv_bikou As String
    Public sv_sat As String
    Public sv_s_rst As String
    Public sv_r_rst As String
    Public sv_qsl_s As String
    Public sv_qsl_r As String
    Public r_cd As Short
    Public Const INI_file As String = "klog.ini"


    ''' <summary>
    ''' Name of the printer print_proc selects; when it is left empty, the DeviceName of the current
    ''' Printer object is used instead.
    ''' </summary>
    Public strMyPrinter As String = ""
    ''' <summary>
    ''' The one printer object that Locate, draw_line, PRINT_EDIT and SAMPLE_PRINT all draw on.
    ''' print_proc may replace it with an entry of the Printers collection, and that replacement
    ''' stays in place for later cards.
    ''' </summary>
    Private Printer As New PowerPacks.Printing.Compatibility.VB6.Printer

    ''' <summary>
    ''' Each card item has its text and three layout values. _GYOU goes to Locate's Y and becomes Y
    ''' times 240 twips, _COL goes to X and becomes X times 120 twips, and _POINT is the font size,
    ''' where 0 or less hides the item. layout_read fills them from one comma-separated key per
    ''' item, in the order GYOU, COL, POINT, text.
    ''' </summary>
    Public INF_CALL As String
    Public INF_CALL_GYOU As Single
    Public INF_CALL_COL As Single
    Public INF_CALL_POINT As Short
    Public INF_ZIP As String
    Public INF_ZIP_GYOU As Single
    Public INF_ZIP_COL As Single
    Public INF_ZIP_POINT As Short
    Public INF_ADR1 As String
    Public INF_ADR1_GYOU As Single
    Public INF_ADR1_COL As Single
    Public INF_ADR1_POINT As Short
    Public INF_ADR2 As String
    Public INF_ADR2_GYOU As Single
    Public INF_ADR2_COL As Single
    Public INF_ADR2_POINT As Short
    Public INF_NAME As String
    Public INF_NAME_GYOU As Single
    Public INF_NAME_COL As Single
    Public INF_NAME_POINT As Short
    Public INF_RIG As String
    Public INF_RIG_GYOU As Single
    Public INF_RIG_COL As Single
    Public INF_RIG_POINT As Short
    Public INF_ANT1 As String
    Public INF_ANT1_GYOU As Single
    Public INF_ANT1_COL As Single
    Public INF_ANT1_POINT As Short
    Public INF_ANT2 As String
    Public INF_ANT2_GYOU As Single
    Public INF_ANT2_COL As Single
    Public INF_ANT2_POINT As Short
    Public INF_RMKS1 As String
    Public INF_RMKS1_GYOU As Single
    Public INF_RMKS1_COL As Single
    Public INF_RMKS1_POINT As Short
    Public INF_RMKS2 As String
    Public INF_RMKS2_GYOU As Single
    Public INF_RMKS2_COL As Single
    Public INF_RMKS2_POINT As Short
    ''' <summary>
    ''' INF_KEISEN "1" adds the fixed texts and lines to either print routine, INF_PRINT "0" selects
    ''' SAMPLE_PRINT, INF_FONT is the printer font name, and INF_NO is the card number that
    ''' PRINT_EDIT prints and advances.
    ''' </summary>
    Public INF_KEISEN As String
    Public INF_PRINT As String
    Public INF_FONT As String
    Public INF_NO As String

    Public TMP_CALL As String
    Public TMP_ZIP As String
    Public TMP_ADR1 As String
    Public TMP_ADR2 As String
    Public TMP_NAME As String
    Public TMP_RIG As String
    Public TMP_ANT1 As String
    Public TMP_ANT2 As String
    Public TMP_RMKS1 As String
    Public TMP_RMKS2 As String

    Public TMP_Y_CALL As String
    Public TMP_Y_YMD As String
    Public TMP_Y_ST As String
    Public TMP_Y_QRA As String
    Public TMP_Y_QTH As String
    Public TMP_Y_SAT As String
    Public TMP_Y_SEND_FREQ As String
    Public TMP_Y_SEND_TYPE As String
    Public TMP_Y_RECIVE_FREQ As String
    Public TMP_Y_RECIVE_TYPE As String
    Public TMP_Y_S_RST As String
    Public TMP_Y_POWER As String
    Public TMP_Y_BIKOU As String
    Public TMP_Y_NO As String

    '相手局

    Public YOU_CALL As String
    ''' <summary>
    ''' The YOU_ texts come from the printed row in print_proc, while their positions come from the
    ''' Y_ keys through layout_read, which therefore stores no text for them.
    ''' </summary>
    Public YOU_CALL_GYOU As Single
    Public YOU_CALL_COL As Single
    Public YOU_CALL_POINT As Short
    Public YOU_YMD As String
    Public YOU_YMD_GYOU As Single
    Public YOU_YMD_COL As Single
    Public YOU_YMD_POINT As Short
    Public YOU_ST As String
    Public YOU_ST_GYOU As Single
    Public YOU_ST_COL As Single
    Public YOU_ST_POINT As Short
    Public YOU_QRA As String
    Public YOU_QRA_GYOU As Single
    Public YOU_QRA_COL As Single
    Public YOU_QRA_POINT As Short
    Public YOU_QTH As String
    Public YOU_QTH_GYOU As Single
    Public YOU_QTH_COL As Single
    Public YOU_QTH_POINT As Short
    Public YOU_SAT As String
    Public YOU_SAT_GYOU As Single
    Public YOU_SAT_COL As Single
    Public YOU_SAT_POINT As Short
    Public YOU_SEND_FREQ As String
    Public YOU_SEND_FREQ_GYOU As Single
    Public YOU_SEND_FREQ_COL As Single
    Public YOU_SEND_FREQ_POINT As Short
    Public YOU_SEND_TYPE As String
    Public YOU_SEND_TYPE_GYOU As Single
    Public YOU_SEND_TYPE_COL As Single
    Public YOU_SEND_TYPE_POINT As Short
    Public YOU_RECIVE_FREQ As String
    Public YOU_RECIVE_FREQ_GYOU As Single
    Public YOU_RECIVE_FREQ_COL As Single
    Public YOU_RECIVE_FREQ_POINT As Short
    Public YOU_RECIVE_TYPE As String
    Public YOU_RECIVE_TYPE_GYOU As Single
    Public YOU_RECIVE_TYPE_COL As Single
    Public YOU_RECIVE_TYPE_POINT As Short
    Public YOU_S_RST As String
    Public YOU_S_RST_GYOU As Single
    Public YOU_S_RST_COL As Single
    Public YOU_S_RST_POINT As Short
    Public YOU_POWER As String
    Public YOU_POWER_GYOU As Single
    Public YOU_POWER_COL As Single
    Public YOU_POWER_POINT As Short
    Public YOU_BIKOU As String
    Public YOU_BIKOU_GYOU As Single
    Public YOU_BIKOU_COL As Single
    Public YOU_BIKOU_POINT As Short
    Public YOU_NO As String
    Public YOU_NO_GYOU As Single
    Public YOU_NO_COL As Single
    Public YOU_NO_POINT As Short

    ''' <summary>
    ''' A line from (S_COL, S_GYOU) to (E_COL, E_GYOU) in Locate units; _T is its DrawWidth, and a
    ''' width of 0 leaves the line out.
    ''' </summary>
    Public LINE1_P As String
    Public LINE1_S_GYOU As Single
    Public LINE1_S_COL As Single
    Public LINE1_E_GYOU As Single
    Public LINE1_E_COL As Single
    Public LINE1_T As Short
    Public LINE2_P As String
    Public LINE2_S_GYOU As Single
    Public LINE2_S_COL As Single
    Public LINE2_E_GYOU As Single
    Public LINE2_E_COL As Single
    Public LINE2_T As Short
    Public LINE3_P As String
    Public LINE3_S_GYOU As Single
    Public LINE3_S_COL As Single
    Public LINE3_E_GYOU As Single
    Public LINE3_E_COL As Single
    Public LINE3_T As Short
    Public LINE4_P As String
    Public LINE4_S_GYOU As Single
    Public LINE4_S_COL As Single
    Public LINE4_E_GYOU As Single
    Public LINE4_E_COL As Single
    Public LINE4_T As Short
    Public LINE5_P As String
    Public LINE5_S_GYOU As Single
    Public LINE5_S_COL As Single
    Public LINE5_E_GYOU As Single
    Public LINE5_E_COL As Single
    Public LINE5_T As Short
    Public LINE6_P As String
    Public LINE6_S_GYOU As Single
    Public LINE6_S_COL As Single
    Public LINE6_E_GYOU As Single
    Public LINE6_E_COL As Single
    Public LINE6_T As Short
    Public LINE7_P As String
    Public LINE7_S_GYOU As Single
    Public LINE7_S_COL As Single
    Public LINE7_E_GYOU As Single
    Public LINE7_E_COL As Single
    Public LINE7_T As Short
    Public LINE8_P As String
    Public LINE8_S_GYOU As Single
    Public LINE8_S_COL As Single
    Public LINE8_E_GYOU As Single
    Public LINE8_E_COL As Single
    Public LINE8_T As Short
    Public LINE9_P As String
    Public LINE9_S_GYOU As Single
    Public LINE9_S_COL As Single
    Public LINE9_E_GYOU As Single
    Public LINE9_E_COL As Single
    Public LINE9_T As Short


    Public LINE10_P As String
    Public LINE10_S_GYOU As Single
    Public LINE10_S_COL As Single
    Public LINE10_E_GYOU As Single
    Public LINE10_E_COL As Single
    Public LINE10_T As Short
    Public LINE11_P As String
    Public LINE11_S_GYOU As Single
    Public LINE11_S_COL As Single
    Public LINE11_E_GYOU As Single
    Public LINE11_E_COL As Single
    Public LINE11_T As Short
    Public LINE12_P As String
    Public LINE12_S_GYOU As Single
    Public LINE12_S_COL As Single
    Public LINE12_E_GYOU As Single
    Public LINE12_E_COL As Single
    Public LINE12_T As Short
    Public LINE13_P As String
    Public LINE13_S_GYOU As Single
    Public LINE13_S_COL As Single
    Public LINE13_E_GYOU As Single
    Public LINE13_E_COL As Single
    Public LINE13_T As Short
    Public LINE14_P As String
    Public LINE14_S_GYOU As Single
    Public LINE14_S_COL As Single
    Public LINE14_E_GYOU As Single
    Public LINE14_E_COL As Single
    Public LINE14_T As Short
    Public LINE15_P As String
    Public LINE15_S_GYOU As Single
    Public LINE15_S_COL As Single
    Public LINE15_E_GYOU As Single
    Public LINE15_E_COL As Single
    Public LINE15_T As Short

    ''' <summary>
    ''' layout_read fills the _TXT text and the position of each of these ten items, and PRINT_EDIT
    ''' prints them when INF_KEISEN is "1".
    ''' </summary>
    Public TMP_TXT1 As String
    Public TMP_TXT1_TXT As String
    Public TMP_TXT1_GYOU As Single
    Public TMP_TXT1_COL As Single
    Public TMP_TXT1_POINT As Short
    Public TMP_TXT2 As String
    Public TMP_TXT2_TXT As String
    Public TMP_TXT2_GYOU As Single
    Public TMP_TXT2_COL As Single
    Public TMP_TXT2_POINT As Short
    Public TMP_TXT3 As String
    Public TMP_TXT3_TXT As String
    Public TMP_TXT3_GYOU As Single
    Public TMP_TXT3_COL As Single
    Public TMP_TXT3_POINT As Short
    Public TMP_TXT4 As String
    Public TMP_TXT4_TXT As String
    Public TMP_TXT4_GYOU As Single
    Public TMP_TXT4_COL As Single
    Public TMP_TXT4_POINT As Short
    Public TMP_TXT5 As String
    Public TMP_TXT5_TXT As String
    Public TMP_TXT5_GYOU As Single
    Public TMP_TXT5_COL As Single
    Public TMP_TXT5_POINT As Short
    Public TMP_TXT6 As String
    Public TMP_TXT6_TXT As String
    Public TMP_TXT6_GYOU As Single
    Public TMP_TXT6_COL As Single
    Public TMP_TXT6_POINT As Short
    Public TMP_TXT7 As String
    Public TMP_TXT7_TXT As String
    Public TMP_TXT7_GYOU As Single
    Public TMP_TXT7_COL As Single
    Public TMP_TXT7_POINT As Short
    Public TMP_TXT8 As String
    Public TMP_TXT8_TXT As String
    Public TMP_TXT8_GYOU As Single
    Public TMP_TXT8_COL As Single
    Public TMP_TXT8_POINT As Short
    Public TMP_TXT9 As String
    Public TMP_TXT9_TXT As String
    Public TMP_TXT9_GYOU As Single
    Public TMP_TXT9_COL As Single
    Public TMP_TXT9_POINT As Short
    Public TMP_TXT10 As String
    Public TMP_TXT10_TXT As String
    Public TMP_TXT10_GYOU As Single
    Public TMP_TXT10_COL As Single
    Public TMP_TXT10_POINT As Short

    ' One cell of the card preview in Form8: a column is col_x pixels wide, a row col_y high.
    Public Const col_x As Short = 8
    ''' <summary>
    ''' With 8 by 16 pixels per cell, the preview keeps the same 1:2 proportion as Locate's 120 by
    ''' 240 twips per cell.
    ''' </summary>
    Public Const col_y As Short = 16

    Public Const DMPAPER_JAPANESE_POSTCARD As Short = 43    'ハガキ 郵便はがき (100 x 148mm)

    Public VER_ON_OFF As String


    ''' <summary>
    ''' Set to 1 while WaitTimer1 is waiting and back to 0 when it returns.
    ''' </summary>
    Public wait_sw As Short


    'ブラウザー開くため
    Public gobj_IE As Object


    '-----------------------------ヘルプ用
    Public Const HELP_QUIT As Integer = 2
    ''' <summary>
    ''' Command values for the wCommand argument of WinHelpByStr; HELP_INDEX and HELP_CONTENTS share
    ''' the value 3.
    ''' </summary>
    Public Const HELP_INDEX As Integer = 3
    Public Const HELP_HELPONHELP As Integer = 4
    Public Const HELP_CONTEXTPOPUP As Integer = 8
    Public Const HELP_KEY As Integer = 257
    Public Const HELP_COMMAND As Integer = 258
    Public Const HELP_FINDER As Integer = 11
    Public Const HELP_CONTENTS As Integer = 3

    ''' <summary>
    ''' Binds WinHelpA from user32 with dwData passed as a string, the form needed by commands such
    ''' as HELP_KEY whose data is a keyword.
    ''' </summary>
    Public Declare Function WinHelpByStr Lib "user32" Alias "WinHelpA" (ByVal hwnd As Integer, ByVal lpHelpFile As String, ByVal wCommand As Integer, ByVal dwData As String) As Integer

    'INIファイル読み込み
    Public Function GetINIValue(ByRef KEY As String, ByRef Section As String, ByRef ININame As String) As String
        ' Reads into a 255-character fixed buffer with "ERROR" as the default, so a missing file,
        ' section or key comes back as the text "ERROR", which the callers in this module test
        ' for. The value returned is the part before the first null character that the API leaves
        ' after the text.
        Dim strValue As New VB6.FixedLengthString(255)

        Call GetPrivateProfileString(Section, KEY, "ERROR", strValue.Value, 255, ININame)
        GetINIValue = Left(strValue.Value, InStr(1, strValue.Value, vbNullChar) - 1)
    End Function

    'INIファイル書き込み
    Public Function SetINIValue(ByVal Value As String, ByRef KEY As String, ByRef Section As String, ByRef ININame As String) As Boolean
        Dim lngResult As Integer

        ' WritePrivateProfileString returns nonzero on success, so the result is True only when
        ' the write went through. PRINT_EDIT does not look at the result when it saves the card
        ' number.
        lngResult = WritePrivateProfileString(Section, KEY, Value, ININame)
        SetINIValue = (lngResult <> 0)
    End Function

    '印刷レイアウト読み込み
    Public Sub layout_read()
        ' Reads the card layout that Form8 and Form9 save to klog.ini into the fields print_proc
        ' uses, so a card printed after a restart keeps the saved layout. A missing key leaves
        ' its positions 0, which Locate skips.
        Dim f() As String

        ' INF items carry four parts, ending in the text printed on the card, while the Y_ items
        ' below carry only the three position parts.
        f = layout_split("CALL", 4) : INF_CALL_GYOU = Val(f(0)) : INF_CALL_COL = Val(f(1)) : INF_CALL_POINT = Val(f(2)) : INF_CALL = f(3)
        f = layout_split("ZIP", 4) : INF_ZIP_GYOU = Val(f(0)) : INF_ZIP_COL = Val(f(1)) : INF_ZIP_POINT = Val(f(2)) : INF_ZIP = f(3)
        f = layout_split("ADR1", 4) : INF_ADR1_GYOU = Val(f(0)) : INF_ADR1_COL = Val(f(1)) : INF_ADR1_POINT = Val(f(2)) : INF_ADR1 = f(3)
        f = layout_split("ADR2", 4) : INF_ADR2_GYOU = Val(f(0)) : INF_ADR2_COL = Val(f(1)) : INF_ADR2_POINT = Val(f(2)) : INF_ADR2 = f(3)
        f = layout_split("NAME", 4) : INF_NAME_GYOU = Val(f(0)) : INF_NAME_COL = Val(f(1)) : INF_NAME_POINT = Val(f(2)) : INF_NAME = f(3)
        f = layout_split("RIG", 4) : INF_RIG_GYOU = Val(f(0)) : INF_RIG_COL = Val(f(1)) : INF_RIG_POINT = Val(f(2)) : INF_RIG = f(3)
        f = layout_split("ANT1", 4) : INF_ANT1_GYOU = Val(f(0)) : INF_ANT1_COL = Val(f(1)) : INF_ANT1_POINT = Val(f(2)) : INF_ANT1 = f(3)
        f = layout_split("ANT2", 4) : INF_ANT2_GYOU = Val(f(0)) : INF_ANT2_COL = Val(f(1)) : INF_ANT2_POINT = Val(f(2)) : INF_ANT2 = f(3)
        f = layout_split("RMKS1", 4) : INF_RMKS1_GYOU = Val(f(0)) : INF_RMKS1_COL = Val(f(1)) : INF_RMKS1_POINT = Val(f(2)) : INF_RMKS1 = f(3)
        f = layout_split("RMKS2", 4) : INF_RMKS2_GYOU = Val(f(0)) : INF_RMKS2_COL = Val(f(1)) : INF_RMKS2_POINT = Val(f(2)) : INF_RMKS2 = f(3)

        f = layout_split("Y_CALL", 3) : YOU_CALL_GYOU = Val(f(0)) : YOU_CALL_COL = Val(f(1)) : YOU_CALL_POINT = Val(f(2))
        f = layout_split("Y_YMD", 3) : YOU_YMD_GYOU = Val(f(0)) : YOU_YMD_COL = Val(f(1)) : YOU_YMD_POINT = Val(f(2))
        f = layout_split("Y_ST", 3) : YOU_ST_GYOU = Val(f(0)) : YOU_ST_COL = Val(f(1)) : YOU_ST_POINT = Val(f(2))
        f = layout_split("Y_QRA", 3) : YOU_QRA_GYOU = Val(f(0)) : YOU_QRA_COL = Val(f(1)) : YOU_QRA_POINT = Val(f(2))
        f = layout_split("Y_QTH", 3) : YOU_QTH_GYOU = Val(f(0)) : YOU_QTH_COL = Val(f(1)) : YOU_QTH_POINT = Val(f(2))
        f = layout_split("Y_SAT", 3) : YOU_SAT_GYOU = Val(f(0)) : YOU_SAT_COL = Val(f(1)) : YOU_SAT_POINT = Val(f(2))
        f = layout_split("Y_SEND_FREQ", 3) : YOU_SEND_FREQ_GYOU = Val(f(0)) : YOU_SEND_FREQ_COL = Val(f(1)) : YOU_SEND_FREQ_POINT = Val(f(2))
        f = layout_split("Y_SEND_TYPE", 3) : YOU_SEND_TYPE_GYOU = Val(f(0)) : YOU_SEND_TYPE_COL = Val(f(1)) : YOU_SEND_TYPE_POINT = Val(f(2))
        f = layout_split("Y_RECIVE_FREQ", 3) : YOU_RECIVE_FREQ_GYOU = Val(f(0)) : YOU_RECIVE_FREQ_COL = Val(f(1)) : YOU_RECIVE_FREQ_POINT = Val(f(2))
        f = layout_split("Y_RECIVE_TYPE", 3) : YOU_RECIVE_TYPE_GYOU = Val(f(0)) : YOU_RECIVE_TYPE_COL = Val(f(1)) : YOU_RECIVE_TYPE_POINT = Val(f(2))
        f = layout_split("Y_S_RST", 3) : YOU_S_RST_GYOU = Val(f(0)) : YOU_S_RST_COL = Val(f(1)) : YOU_S_RST_POINT = Val(f(2))
        f = layout_split("Y_POWER", 3) : YOU_POWER_GYOU = Val(f(0)) : YOU_POWER_COL = Val(f(1)) : YOU_POWER_POINT = Val(f(2))
        f = layout_split("Y_BIKOU", 3) : YOU_BIKOU_GYOU = Val(f(0)) : YOU_BIKOU_COL = Val(f(1)) : YOU_BIKOU_POINT = Val(f(2))
        f = layout_split("Y_NO", 3) : YOU_NO_GYOU = Val(f(0)) : YOU_NO_COL = Val(f(1)) : YOU_NO_POINT = Val(f(2))

        f = layout_split("TXT1", 4) : TMP_TXT1_GYOU = Val(f(0)) : TMP_TXT1_COL = Val(f(1)) : TMP_TXT1_POINT = Val(f(2)) : TMP_TXT1_TXT = f(3)
        f = layout_split("TXT2", 4) : TMP_TXT2_GYOU = Val(f(0)) : TMP_TXT2_COL = Val(f(1)) : TMP_TXT2_POINT = Val(f(2)) : TMP_TXT2_TXT = f(3)
        f = layout_split("TXT3", 4) : TMP_TXT3_GYOU = Val(f(0)) : TMP_TXT3_COL = Val(f(1)) : TMP_TXT3_POINT = Val(f(2)) : TMP_TXT3_TXT = f(3)
        f = layout_split("TXT4", 4) : TMP_TXT4_GYOU = Val(f(0)) : TMP_TXT4_COL = Val(f(1)) : TMP_TXT4_POINT = Val(f(2)) : TMP_TXT4_TXT = f(3)
        f = layout_split("TXT5", 4) : TMP_TXT5_GYOU = Val(f(0)) : TMP_TXT5_COL = Val(f(1)) : TMP_TXT5_POINT = Val(f(2)) : TMP_TXT5_TXT = f(3)
        f = layout_split("TXT6", 4) : TMP_TXT6_GYOU = Val(f(0)) : TMP_TXT6_COL = Val(f(1)) : TMP_TXT6_POINT = Val(f(2)) : TMP_TXT6_TXT = f(3)
        f = layout_split("TXT7", 4) : TMP_TXT7_GYOU = Val(f(0)) : TMP_TXT7_COL = Val(f(1)) : TMP_TXT7_POINT = Val(f(2)) : TMP_TXT7_TXT = f(3)
        f = layout_split("TXT8", 4) : TMP_TXT8_GYOU = Val(f(0)) : TMP_TXT8_COL = Val(f(1)) : TMP_TXT8_POINT = Val(f(2)) : TMP_TXT8_TXT = f(3)
        f = layout_split("TXT9", 4) : TMP_TXT9_GYOU = Val(f(0)) : TMP_TXT9_COL = Val(f(1)) : TMP_TXT9_POINT = Val(f(2)) : TMP_TXT9_TXT = f(3)
        f = layout_split("TXT10", 4) : TMP_TXT10_GYOU = Val(f(0)) : TMP_TXT10_COL = Val(f(1)) : TMP_TXT10_POINT = Val(f(2)) : TMP_TXT10_TXT = f(3)

        ' LINE keys put the start row and column first, then the end row and column, then the
        ' width. draw_line receives them in that same order and turns each pair into x and y for
        ' the printer.
        f = layout_split("LINE1", 5) : LINE1_S_GYOU = Val(f(0)) : LINE1_S_COL = Val(f(1)) : LINE1_E_GYOU = Val(f(2)) : LINE1_E_COL = Val(f(3)) : LINE1_T = Val(f(4))
        f = layout_split("LINE2", 5) : LINE2_S_GYOU = Val(f(0)) : LINE2_S_COL = Val(f(1)) : LINE2_E_GYOU = Val(f(2)) : LINE2_E_COL = Val(f(3)) : LINE2_T = Val(f(4))
        f = layout_split("LINE3", 5) : LINE3_S_GYOU = Val(f(0)) : LINE3_S_COL = Val(f(1)) : LINE3_E_GYOU = Val(f(2)) : LINE3_E_COL = Val(f(3)) : LINE3_T = Val(f(4))
        f = layout_split("LINE4", 5) : LINE4_S_GYOU = Val(f(0)) : LINE4_S_COL = Val(f(1)) : LINE4_E_GYOU = Val(f(2)) : LINE4_E_COL = Val(f(3)) : LINE4_T = Val(f(4))
        f = layout_split("LINE5", 5) : LINE5_S_GYOU = Val(f(0)) : LINE5_S_COL = Val(f(1)) : LINE5_E_GYOU = Val(f(2)) : LINE5_E_COL = Val(f(3)) : LINE5_T = Val(f(4))
        f = layout_split("LINE6", 5) : LINE6_S_GYOU = Val(f(0)) : LINE6_S_COL = Val(f(1)) : LINE6_E_GYOU = Val(f(2)) : LINE6_E_COL = Val(f(3)) : LINE6_T = Val(f(4))
        f = layout_split("LINE7", 5) : LINE7_S_GYOU = Val(f(0)) : LINE7_S_COL = Val(f(1)) : LINE7_E_GYOU = Val(f(2)) : LINE7_E_COL = Val(f(3)) : LINE7_T = Val(f(4))
        f = layout_split("LINE8", 5) : LINE8_S_GYOU = Val(f(0)) : LINE8_S_COL = Val(f(1)) : LINE8_E_GYOU = Val(f(2)) : LINE8_E_COL = Val(f(3)) : LINE8_T = Val(f(4))
        f = layout_split("LINE9", 5) : LINE9_S_GYOU = Val(f(0)) : LINE9_S_COL = Val(f(1)) : LINE9_E_GYOU = Val(f(2)) : LINE9_E_COL = Val(f(3)) : LINE9_T = Val(f(4))
        f = layout_split("LINE10", 5) : LINE10_S_GYOU = Val(f(0)) : LINE10_S_COL = Val(f(1)) : LINE10_E_GYOU = Val(f(2)) : LINE10_E_COL = Val(f(3)) : LINE10_T = Val(f(4))
        f = layout_split("LINE11", 5) : LINE11_S_GYOU = Val(f(0)) : LINE11_S_COL = Val(f(1)) : LINE11_E_GYOU = Val(f(2)) : LINE11_E_COL = Val(f(3)) : LINE11_T = Val(f(4))
        f = layout_split("LINE12", 5) : LINE12_S_GYOU = Val(f(0)) : LINE12_S_COL = Val(f(1)) : LINE12_E_GYOU = Val(f(2)) : LINE12_E_COL = Val(f(3)) : LINE12_T = Val(f(4))
        f = layout_split("LINE13", 5) : LINE13_S_GYOU = Val(f(0)) : LINE13_S_COL = Val(f(1)) : LINE13_E_GYOU = Val(f(2)) : LINE13_E_COL = Val(f(3)) : LINE13_T = Val(f(4))
        f = layout_split("LINE14", 5) : LINE14_S_GYOU = Val(f(0)) : LINE14_S_COL = Val(f(1)) : LINE14_E_GYOU = Val(f(2)) : LINE14_E_COL = Val(f(3)) : LINE14_T = Val(f(4))
        f = layout_split("LINE15", 5) : LINE15_S_GYOU = Val(f(0)) : LINE15_S_COL = Val(f(1)) : LINE15_E_GYOU = Val(f(2)) : LINE15_E_COL = Val(f(3)) : LINE15_T = Val(f(4))

        ' The defaults are those of Form8_Load.
        INF_KEISEN = GetINIValue("KEISEN", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If INF_KEISEN = "ERROR" Then INF_KEISEN = "0"
        INF_PRINT = GetINIValue("PRINT", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If INF_PRINT = "ERROR" Then INF_PRINT = "0"
        INF_FONT = GetINIValue("FONT", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If INF_FONT = "ERROR" Then INF_FONT = "ＭＳ 明朝"
        ' INF_NO stays empty when the key is missing, and an empty number turns off the numbering
        ' in PRINT_EDIT.
        INF_NO = GetINIValue("NO", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If INF_NO = "ERROR" Then INF_NO = ""
    End Sub

    ' Splits a comma-separated INFOMATION key into cnt fields; the last keeps any further commas.
    Private Function layout_split(ByRef KEY As String, ByVal cnt As Short) As String()
        Dim buf As String
        Dim f() As String
        buf = GetINIValue(KEY, "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
        If buf = "ERROR" Then buf = ""
        f = Split(buf, ",", cnt)
        ReDim Preserve f(cnt - 1)
        layout_split = f
    End Function

    'CSVの項目数取得
    Public Function GetCntCSV(ByRef fnm As String) As Short
        ' Opens the file and reads its first line under On Error Resume Next, so a missing,
        ' unreadable or empty file ends in the result 0 at the error check. Lines after the first
        ' are never read.
        Dim intFileNo As Short
        Dim strLine As String
        Dim intCnt As Short
        Dim intPos As Short
        Dim intLen As Short

        On Error Resume Next
        intFileNo = FreeFile()
        FileOpen(intFileNo, fnm, OpenMode.Input, OpenAccess.Default, OpenShare.Default, 32000)
        strLine = LineInput(intFileNo)
        If Err.Number <> 0 Then
            FileClose(intFileNo)
            On Error GoTo 0
            GetCntCSV = 0
            Exit Function
        End If
        FileClose(intFileNo)
        On Error GoTo 0

        ' Walks the line once and jumps over each double-quoted span, so commas inside quotes are
        ' not counted. Example: a,"b,c",d has two commas outside the quotes and gives 3. An
        ' opening quote with no closing one gives 0.
        intCnt = 0
        intPos = 1
        intLen = Len(strLine)
        Do
            If Mid(strLine, intPos, 1) = """" Then
                For intPos = intPos + 1 To intLen
                    If Mid(strLine, intPos, 1) = """" Then
                        Exit For
                    End If
                Next
                If intPos > intLen Then
                    GetCntCSV = 0
                    Exit Function
                End If
                intPos = intPos + 1
            End If
            If Mid(strLine, intPos, 1) = "," Then
                intCnt = intCnt + 1
            End If
            intPos = intPos + 1
        Loop Until intPos > intLen

        ' A line with no comma outside quotes counts as 0, not 1, so a file whose first line has a
        ' single field is treated by data_set and data_read as holding no data.
        If intCnt > 0 Then
            GetCntCSV = intCnt + 1
        Else
            GetCntCSV = 0
        End If
    End Function

    ''' <summary>
    ''' Copies each line of klog.csv unchanged into Form1.List1. The list is cleared only after
    ''' GetCntCSV accepts the file, so with a missing or one-field file the old entries stay. File
    ''' number 1 is fixed here, as in data_read, so neither routine may run while number 1 is open
    ''' elsewhere.
    ''' </summary>
    Public Sub data_set()
        Dim cnt As Short
        Dim buf As String


        '登録数確認
        cnt = GetCntCSV((My.Application.Info.DirectoryPath & "\klog.csv"))
        If cnt < 1 Then
            GoTo end1
        End If

        '一覧にデータセット
        Form1.List1.Items.Clear()
        FileOpen(1, My.Application.Info.DirectoryPath & "\klog.csv", OpenMode.Input, OpenAccess.Default, OpenShare.Default, 32000)

        Do Until EOF(1)
            buf = LineInput(1)
            Form1.List1.Items.Add(buf)
        Loop
        FileClose(1)
end1:

    End Sub

    ''' <summary>
    ''' Rebuilds Form2.ListView1 from klog.csv, one row per line, and shows the row count in
    ''' Form2.Label18 and Form4.Label6. The list is cleared before the file is checked, so a failed
    ''' check leaves it empty and shows a message with the count, which is 0 in that case.
    ''' </summary>
    Public Sub data_read()
        Dim inx, cnt As Short
        Dim buf As String
        ' Slots 1 to 17 hold the fields and slot 0 is unused. Each line starts with empty slots,
        ' and the array grows for a line of more than 17 fields, whose extra fields are not shown.
        Dim vardata(17) As String
        Dim wList As ListViewItem

        Form2.ListView1.Items.Clear()

        cnt = GetCntCSV((My.Application.Info.DirectoryPath & "\klog.csv"))
        If cnt < 1 Then
            MsgBox("エラー" & cnt.ToString)
            GoTo end1
        End If

        FileOpen(1, My.Application.Info.DirectoryPath & "\klog.csv", OpenMode.Input, OpenAccess.Default, OpenShare.Default, 32000)

        Do Until EOF(1)
            buf = LineInput(1)
            ReDim vardata(17)
            inx = 1
            ' Cuts the line at every comma from left to right, quoted or not, moving each field
            ' into the next slot. Example: "x,10:00,10:05,ABC" ends with inx 4 and slots 1 to 4
            ' set.
            Do While InStr(buf, ",") > 0
                vardata(inx) = Microsoft.VisualBasic.Mid(buf, 1, (InStr(buf, ",") - 1))
                buf = Microsoft.VisualBasic.Mid(buf, (InStr(buf, ",") + 1))
                inx = inx + 1
                If inx > UBound(vardata) Then ReDim Preserve vardata(inx)
            Loop
            ' The text after the last comma is the final field, so a line with no comma still
            ' fills slot 1 and leaves inx at 1.
            vardata(inx) = buf
            sv_ymd = VB6.Format(vardata(1), "yyyy/mm/dd")
            sv_st_time = vardata(2)
            sv_ed_time = vardata(3)
            sv_call = vardata(4)
            sv_send_freq = vardata(5)
            sv_power = vardata(6)
            sv_send_type = vardata(7)
            sv_recive_freq = vardata(8)
            sv_recive_type = vardata(9)
            sv_qra = vardata(10)
            sv_qth = vardata(11)
            sv_bikou = vardata(12)
            sv_sat = vardata(13)

            ' inx is the number of fields in the line. A line with 14 fields sets sv_s_rst from
            ' slot 14 and sv_r_rst from the still unset slot 15, a line of 13 or fewer leaves both
            ' blank, and the QSL fields need 16 or more.
            If inx >= 14 Then
                sv_s_rst = vardata(14)
                sv_r_rst = vardata(15)
            Else
                sv_s_rst = ""
                sv_r_rst = ""
            End If
            If inx >= 16 Then
                sv_qsl_s = vardata(16)
                sv_qsl_r = vardata(17)
            Else
                sv_qsl_s = ""
                sv_qsl_r = ""
            End If
            ' Items.Add("") creates the item with one subitem, the item text itself, so on a new
            ' item each count test below fails and the Insert branch appends columns 1 to 16 in
            ' order.
            wList = Form2.ListView1.Items.Add("")

            wList.Text = sv_ymd
            If wList.SubItems.Count > 1 Then wList.SubItems(1).Text = sv_st_time Else wList.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, sv_st_time))
            If wList.SubItems.Count > 2 Then wList.SubItems(2).Text = sv_ed_time Else wList.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, sv_ed_time))
            If wList.SubItems.Count > 3 Then wList.SubItems(3).Text = sv_call Else wList.SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, sv_call))
            If wList.SubItems.Count > 4 Then wList.SubItems(4).Text = sv_sat Else wList.SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, sv_sat))
            If wList.SubItems.Count > 5 Then wList.SubItems(5).Text = sv_qra Else wList.SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, sv_qra))
            If wList.SubItems.Count > 6 Then wList.SubItems(6).Text = sv_qth Else wList.SubItems.Insert(6, New ListViewItem.ListViewSubItem(Nothing, sv_qth))
            If wList.SubItems.Count > 7 Then wList.SubItems(7).Text = sv_s_rst Else wList.SubItems.Insert(7, New ListViewItem.ListViewSubItem(Nothing, sv_s_rst))
            If wList.SubItems.Count > 8 Then wList.SubItems(8).Text = sv_r_rst Else wList.SubItems.Insert(8, New ListViewItem.ListViewSubItem(Nothing, sv_r_rst))
            If wList.SubItems.Count > 9 Then wList.SubItems(9).Text = sv_bikou Else wList.SubItems.Insert(9, New ListViewItem.ListViewSubItem(Nothing, sv_bikou))
            If wList.SubItems.Count > 10 Then wList.SubItems(10).Text = sv_send_freq Else wList.SubItems.Insert(10, New ListViewItem.ListViewSubItem(Nothing, sv_send_freq))
            If wList.SubItems.Count > 11 Then wList.SubItems(11).Text = sv_send_type Else wList.SubItems.Insert(11, New ListViewItem.ListViewSubItem(Nothing, sv_send_type))
            If wList.SubItems.Count > 12 Then wList.SubItems(12).Text = sv_recive_freq Else wList.SubItems.Insert(12, New ListViewItem.ListViewSubItem(Nothing, sv_recive_freq))
            If wList.SubItems.Count > 13 Then wList.SubItems(13).Text = sv_recive_type Else wList.SubItems.Insert(13, New ListViewItem.ListViewSubItem(Nothing, sv_recive_type))
            If wList.SubItems.Count > 14 Then wList.SubItems(14).Text = sv_power Else wList.SubItems.Insert(14, New ListViewItem.ListViewSubItem(Nothing, sv_power))

            If wList.SubItems.Count > 15 Then wList.SubItems(15).Text = sv_qsl_s Else wList.SubItems.Insert(15, New ListViewItem.ListViewSubItem(Nothing, sv_qsl_s))
            If wList.SubItems.Count > 16 Then wList.SubItems(16).Text = sv_qsl_r Else wList.SubItems.Insert(16, New ListViewItem.ListViewSubItem(Nothing, sv_qsl_r))


        Loop
        FileClose(1)
        ' The Integer count becomes the label text through implicit conversion, which Option
        ' Strict Off allows.
        Form2.Label18.Text = Form2.ListView1.Items.Count
        Form4.Label6.Text = Form2.ListView1.Items.Count

end1:

    End Sub

    ''' <summary>
    ''' i is a row index into Form6.ListView1, and that row needs at least 17 subitems or the reads
    ''' below raise an out-of-range error. The printer is chosen first, then the row is copied into
    ''' the YOU_ fields and some sv_ fields, and INF_PRINT picks the routine, so layout_read has to
    ''' have set INF_PRINT and the positions beforehand.
    ''' </summary>
    Public Sub print_proc(ByRef i As Short)
        Dim PrinterName As String

        '使用するプリンターを取得
        If strMyPrinter = "" Then
            PrinterName = Printer.DeviceName
        Else
            PrinterName = strMyPrinter
        End If
        '選択されたプリンターを探す
        For Each Prt As PowerPacks.Printing.Compatibility.VB6.Printer In PowerPacks.Printing.Compatibility.VB6.Printers
            If PrinterName = Prt.DeviceName Then
                Printer = Prt
            End If
        Next

        ' Subitem positions follow the column order that data_read builds: 1 start time, 2 end
        ' time, 3 call, 4 sat, 5 qra, 6 qth, 7 and 8 the two RST fields, 9 bikou, 10 to 13 the
        ' send and receive frequency and type, 14 power, 15 and 16 the two QSL fields.
        YOU_YMD = Form6.ListView1.Items(i).Text
        YOU_ST = Form6.ListView1.Items(i).SubItems(1).Text
        sv_ed_time = Form6.ListView1.Items(i).SubItems(2).Text
        YOU_CALL = Form6.ListView1.Items(i).SubItems(3).Text

        YOU_SEND_FREQ = Form6.ListView1.Items(i).SubItems(10).Text
        YOU_SEND_TYPE = Form6.ListView1.Items(i).SubItems(11).Text
        YOU_RECIVE_FREQ = Form6.ListView1.Items(i).SubItems(12).Text
        YOU_RECIVE_TYPE = Form6.ListView1.Items(i).SubItems(13).Text
        YOU_QRA = Form6.ListView1.Items(i).SubItems(5).Text
        YOU_QTH = Form6.ListView1.Items(i).SubItems(6).Text
        YOU_SAT = Form6.ListView1.Items(i).SubItems(4).Text
        YOU_BIKOU = Form6.ListView1.Items(i).SubItems(9).Text
        YOU_POWER = Form6.ListView1.Items(i).SubItems(14).Text
        YOU_S_RST = Form6.ListView1.Items(i).SubItems(7).Text

        sv_r_rst = Form6.ListView1.Items(i).SubItems(8).Text

        sv_qsl_s = Form6.ListView1.Items(i).SubItems(15).Text
        sv_qsl_r = Form6.ListView1.Items(i).SubItems(16).Text


        ' Any INF_PRINT value other than "0", including one that was never loaded, prints with the
        ' user layout.
        If INF_PRINT = "0" Then
            '見本印刷
            Call SAMPLE_PRINT()
        Else
            Call PRINT_EDIT()
        End If
    End Sub

    Private Sub PRINT_EDIT()
        ' Prints one card from the user layout. Positions are in Locate units: column times 120
        ' twips, row times 240 twips.
        ' Paper code 43 is the Japanese postcard, 100 x 148 mm. Orientation 1 is portrait.
        Printer.PaperSize = DMPAPER_JAPANESE_POSTCARD
        Printer.Orientation = 1

        ' Font name and bold apply to every item, while each Locate call resets the size to that
        ' item's own _POINT value, so the 12 here is only a starting value.
        Printer.FontName = INF_FONT
        Printer.FontSize = 12
        Printer.FontBold = True

        ' These six INF items are printed even when their text is empty; a size of 0 in the layout
        ' is what hides one of them.
        Call Locate(INF_CALL_COL, INF_CALL_GYOU, INF_CALL, INF_CALL_POINT)
        Call Locate(INF_ZIP_COL, INF_ZIP_GYOU, INF_ZIP, INF_ZIP_POINT)
        Call Locate(INF_ADR1_COL, INF_ADR1_GYOU, INF_ADR1, INF_ADR1_POINT)
        ' ADR2, ANT2, RMKS1 and RMKS2 are optional and are skipped when empty, unlike the items
        ' above.
        If INF_ADR2 <> "" Then
            Call Locate(INF_ADR2_COL, INF_ADR2_GYOU, INF_ADR2, INF_ADR2_POINT)
        End If

        Call Locate(INF_NAME_COL, INF_NAME_GYOU, INF_NAME, INF_NAME_POINT)

        Call Locate(INF_RIG_COL, INF_RIG_GYOU, INF_RIG, INF_RIG_POINT)
        Call Locate(INF_ANT1_COL, INF_ANT1_GYOU, INF_ANT1, INF_ANT1_POINT)

        If INF_ANT2 <> "" Then
            Call Locate(INF_ANT2_COL, INF_ANT2_GYOU, INF_ANT2, INF_ANT2_POINT)
        End If

        If INF_RMKS1 <> "" Then
            Call Locate(INF_RMKS1_COL, INF_RMKS1_GYOU, INF_RMKS1, INF_RMKS1_POINT)
        End If

        If INF_RMKS2 <> "" Then
            Call Locate(INF_RMKS2_COL, INF_RMKS2_GYOU, INF_RMKS2, INF_RMKS2_POINT)
        End If

        If YOU_CALL <> "" Then
            Call Locate(YOU_CALL_COL, YOU_CALL_GYOU, YOU_CALL, YOU_CALL_POINT)
        End If

        ' Besides its layout position, the call is spread one character per box at fixed 20-point
        ' positions. Column 18, row 2 is x 2160 and y 480 twips, and each following character sits
        ' 4 columns, or 480 twips, further right. Only the first six characters are printed, and a
        ' shorter call prints empty text in the remaining boxes.
        If YOU_CALL <> "" Then
            Call Locate(18, 2, Mid(YOU_CALL, 1, 1), 20)
            Call Locate(22, 2, Mid(YOU_CALL, 2, 1), 20)
            Call Locate(26, 2, Mid(YOU_CALL, 3, 1), 20)
            Call Locate(30, 2, Mid(YOU_CALL, 4, 1), 20)
            Call Locate(34, 2, Mid(YOU_CALL, 5, 1), 20)
            Call Locate(38, 2, Mid(YOU_CALL, 6, 1), 20)

        End If

        If YOU_YMD <> "" Then
            If YOU_YMD_GYOU = 0 And YOU_YMD_COL = 0 And YOU_YMD_POINT = 0 Then Else Call Locate(YOU_YMD_COL, YOU_YMD_GYOU, YOU_YMD, YOU_YMD_POINT)
        End If

        If YOU_ST <> "" Then
            If YOU_ST_GYOU = 0 And YOU_ST_COL = 0 And YOU_ST_POINT = 0 Then Else Call Locate(YOU_ST_COL, YOU_ST_GYOU, YOU_ST, YOU_ST_POINT)
        End If

        If YOU_QRA <> "" Then
            If YOU_QRA_GYOU = 0 And YOU_QRA_COL = 0 And YOU_QRA_POINT = 0 Then Else Call Locate(YOU_QRA_COL, YOU_QRA_GYOU, YOU_QRA, YOU_QRA_POINT)
        End If

        If YOU_QTH <> "" Then
            If YOU_QTH_GYOU = 0 And YOU_QTH_COL = 0 And YOU_QTH_POINT = 0 Then Else Call Locate(YOU_QTH_COL, YOU_QTH_GYOU, YOU_QTH, YOU_QTH_POINT)
        End If

        If YOU_SAT <> "" Then
            If YOU_SAT_GYOU = 0 And YOU_SAT_COL = 0 And YOU_SAT_POINT = 0 Then Else Call Locate(YOU_SAT_COL, YOU_SAT_GYOU, YOU_SAT, YOU_SAT_POINT)
        End If

        ' With a satellite name the sent frequency is marked with an up arrow; without one it
        ' prints plain.
        If YOU_SEND_FREQ <> "" Then
            If YOU_SEND_FREQ_GYOU = 0 And YOU_SEND_FREQ_COL = 0 And YOU_SEND_FREQ_POINT = 0 Then
            Else
                If YOU_SAT <> "" Then
                    Call Locate(YOU_SEND_FREQ_COL, YOU_SEND_FREQ_GYOU, (YOU_SEND_FREQ & "↑"), YOU_SEND_FREQ_POINT)
                Else
                    Call Locate(YOU_SEND_FREQ_COL, YOU_SEND_FREQ_GYOU, YOU_SEND_FREQ, YOU_SEND_FREQ_POINT)
                End If
            End If
        End If

        If YOU_SEND_TYPE <> "" Then
            If YOU_SEND_TYPE_GYOU = 0 And YOU_SEND_TYPE_COL = 0 And YOU_SEND_TYPE_POINT = 0 Then Else Call Locate(YOU_SEND_TYPE_COL, YOU_SEND_TYPE_GYOU, YOU_SEND_TYPE, YOU_SEND_TYPE_POINT)
        End If

        ' The received frequency is printed only when a satellite name is present, and it is
        ' marked with a down arrow; without a satellite it is left off even when it has a
        ' position.
        If YOU_RECIVE_FREQ <> "" Then
            If YOU_RECIVE_FREQ_GYOU = 0 And YOU_RECIVE_FREQ_COL = 0 And YOU_RECIVE_FREQ_POINT = 0 Then
            Else
                If YOU_SAT <> "" Then
                    Call Locate(YOU_RECIVE_FREQ_COL, YOU_RECIVE_FREQ_GYOU, (YOU_RECIVE_FREQ & "↓"), YOU_RECIVE_FREQ_POINT)
                End If
            End If
        End If

        If YOU_RECIVE_TYPE <> "" Then
            If YOU_RECIVE_TYPE_GYOU = 0 And YOU_RECIVE_TYPE_COL = 0 And YOU_RECIVE_TYPE_POINT = 0 Then Else Call Locate(YOU_RECIVE_TYPE_COL, YOU_RECIVE_TYPE_GYOU, YOU_RECIVE_TYPE, YOU_RECIVE_TYPE_POINT)
        End If

        If YOU_S_RST <> "" Then
            If YOU_S_RST_GYOU = 0 And YOU_S_RST_COL = 0 And YOU_S_RST_POINT = 0 Then Else Call Locate(YOU_S_RST_COL, YOU_S_RST_GYOU, YOU_S_RST, YOU_S_RST_POINT)
        End If

        If YOU_POWER <> "" Then
            If YOU_POWER_GYOU = 0 And YOU_POWER_COL = 0 And YOU_POWER_POINT = 0 Then Else Call Locate(YOU_POWER_COL, YOU_POWER_GYOU, YOU_POWER, YOU_POWER_POINT)
        End If

        If YOU_BIKOU <> "" Then
            If YOU_BIKOU_GYOU = 0 And YOU_BIKOU_COL = 0 And YOU_BIKOU_POINT = 0 Then Else Call Locate(YOU_BIKOU_COL, YOU_BIKOU_GYOU, YOU_BIKOU, YOU_BIKOU_POINT)
        End If

        ' The number prints only when both INF_NO and the NO position are set, and it is then
        ' advanced and saved at once, so the next card, even after a restart, gets the next
        ' number. Example: "41" prints and becomes "42", since Str gives " 42" and Trim removes
        ' the space. A non-numeric value prints as it is and then restarts at "1", and leading
        ' zeros are lost, so "007" is followed by "8".
        If INF_NO <> "" Then
            If YOU_NO_GYOU = 0 And YOU_NO_COL = 0 And YOU_NO_POINT = 0 Then
            Else
                Call Locate(YOU_NO_COL, YOU_NO_GYOU, INF_NO, YOU_NO_POINT)
                INF_NO = Trim(Str(Val(INF_NO) + 1))
                Call SetINIValue(INF_NO, "NO", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
            End If
        End If

        ' Fixed texts and lines go on the card only when INF_KEISEN is "1"; a text with size 0 or
        ' a line with width 0 is left out by Locate and draw_line.
        If INF_KEISEN = "1" Then
            Call Locate(TMP_TXT1_COL, TMP_TXT1_GYOU, TMP_TXT1_TXT, TMP_TXT1_POINT)
            Call Locate(TMP_TXT2_COL, TMP_TXT2_GYOU, TMP_TXT2_TXT, TMP_TXT2_POINT)
            Call Locate(TMP_TXT3_COL, TMP_TXT3_GYOU, TMP_TXT3_TXT, TMP_TXT3_POINT)
            Call Locate(TMP_TXT4_COL, TMP_TXT4_GYOU, TMP_TXT4_TXT, TMP_TXT4_POINT)
            Call Locate(TMP_TXT5_COL, TMP_TXT5_GYOU, TMP_TXT5_TXT, TMP_TXT5_POINT)
            Call Locate(TMP_TXT6_COL, TMP_TXT6_GYOU, TMP_TXT6_TXT, TMP_TXT6_POINT)
            Call Locate(TMP_TXT7_COL, TMP_TXT7_GYOU, TMP_TXT7_TXT, TMP_TXT7_POINT)
            Call Locate(TMP_TXT8_COL, TMP_TXT8_GYOU, TMP_TXT8_TXT, TMP_TXT8_POINT)
            Call Locate(TMP_TXT9_COL, TMP_TXT9_GYOU, TMP_TXT9_TXT, TMP_TXT9_POINT)
            Call Locate(TMP_TXT10_COL, TMP_TXT10_GYOU, TMP_TXT10_TXT, TMP_TXT10_POINT)

            Call draw_line(LINE1_S_GYOU, LINE1_S_COL, LINE1_E_GYOU, LINE1_E_COL, LINE1_T)
            Call draw_line(LINE2_S_GYOU, LINE2_S_COL, LINE2_E_GYOU, LINE2_E_COL, LINE2_T)
            Call draw_line(LINE3_S_GYOU, LINE3_S_COL, LINE3_E_GYOU, LINE3_E_COL, LINE3_T)
            Call draw_line(LINE4_S_GYOU, LINE4_S_COL, LINE4_E_GYOU, LINE4_E_COL, LINE4_T)
            Call draw_line(LINE5_S_GYOU, LINE5_S_COL, LINE5_E_GYOU, LINE5_E_COL, LINE5_T)
            Call draw_line(LINE6_S_GYOU, LINE6_S_COL, LINE6_E_GYOU, LINE6_E_COL, LINE6_T)
            Call draw_line(LINE7_S_GYOU, LINE7_S_COL, LINE7_E_GYOU, LINE7_E_COL, LINE7_T)
            Call draw_line(LINE8_S_GYOU, LINE8_S_COL, LINE8_E_GYOU, LINE8_E_COL, LINE8_T)
            Call draw_line(LINE9_S_GYOU, LINE9_S_COL, LINE9_E_GYOU, LINE9_E_COL, LINE9_T)
            Call draw_line(LINE10_S_GYOU, LINE10_S_COL, LINE10_E_GYOU, LINE10_E_COL, LINE10_T)

            Call draw_line(LINE11_S_GYOU, LINE11_S_COL, LINE11_E_GYOU, LINE11_E_COL, LINE11_T)
            Call draw_line(LINE12_S_GYOU, LINE12_S_COL, LINE12_E_GYOU, LINE12_E_COL, LINE12_T)
            Call draw_line(LINE13_S_GYOU, LINE13_S_COL, LINE13_E_GYOU, LINE13_E_COL, LINE13_T)
            Call draw_line(LINE14_S_GYOU, LINE14_S_COL, LINE14_E_GYOU, LINE14_E_COL, LINE14_T)
            Call draw_line(LINE15_S_GYOU, LINE15_S_COL, LINE15_E_GYOU, LINE15_E_COL, LINE15_T)

        End If

        ' Each call ends its own print document, so every printed row goes to the printer
        ' separately.
        Printer.NewPage()
        Printer.EndDoc()
    End Sub

    ''' <summary>
    ''' Arguments come in row, column order and become x = column times 120 and y = row times 240
    ''' twips, the same units Locate uses. Example: a line from row 5, column 0 to row 5, column 45
    ''' is drawn from (0, 1200) to (5400, 1200).
    ''' </summary>
    Private Sub draw_line(ByRef s_gyou As Single, ByRef s_col As Single, ByRef e_gyou As Single, ByRef e_col As Single, ByRef line_t As Short)
        If line_t = 0 Then Exit Sub

        With Printer
            'Printer のスケールをtwip単位に変更
            .ScaleMode = 1
            ' 直線のスタイル  0:実線 1:破線 2:点線
            .DrawStyle = 2
            ' 直線の太さ
            .DrawWidth = line_t
            ' 直線を描画
            .Line(s_col * 120, s_gyou * 240, e_col * 120, e_gyou * 240)
        End With
    End Sub

    ''' <summary>
    ''' Prints one card at fixed positions that ignore the saved layout. It uses the INF_ texts,
    ''' INF_FONT, INF_KEISEN and some of the YOU_ fields. Every item is 10 point except the six
    ''' 20-point call boxes and the 12-point heading.
    ''' </summary>
    Private Sub SAMPLE_PRINT()

        Dim font_size As Short

        Printer.PaperSize = DMPAPER_JAPANESE_POSTCARD
        Printer.Orientation = 1
        Printer.FontName = INF_FONT
        Printer.FontSize = 12
        Printer.FontBold = True

        font_size = 10
        Call Locate(5, 15, INF_CALL, font_size)
        Call Locate(5, 16, INF_ZIP, font_size)
        Call Locate(13, 16, INF_ADR1, font_size)
        If INF_ADR2 <> "" Then
            Call Locate(15, 17, INF_ADR2, font_size)
        End If
        Call Locate(15, 15, INF_NAME, font_size)
        Call Locate(5, 7, INF_RIG, font_size)
        Call Locate(5, 8, INF_ANT1, font_size)
        If INF_ANT2 <> "" Then
            Call Locate(5, 9, INF_ANT2, font_size)
        End If
        If INF_RMKS1 <> "" Then
            Call Locate(5, 10, INF_RMKS1, font_size)
        End If
        If INF_RMKS2 <> "" Then
            Call Locate(5, 11, INF_RMKS2, font_size)
        End If

        If YOU_CALL <> "" Then
            ' The call is printed once at column 3, row 3, and then spread into the same six
            ' 20-point boxes that PRINT_EDIT uses.
            Call Locate(3, 3, YOU_CALL, font_size)
            Call Locate(18, 2, Mid(YOU_CALL, 1, 1), 20)
            Call Locate(22, 2, Mid(YOU_CALL, 2, 1), 20)
            Call Locate(26, 2, Mid(YOU_CALL, 3, 1), 20)
            Call Locate(30, 2, Mid(YOU_CALL, 4, 1), 20)
            Call Locate(34, 2, Mid(YOU_CALL, 5, 1), 20)
            Call Locate(38, 2, Mid(YOU_CALL, 6, 1), 20)
        End If

        If YOU_YMD <> "" Then
            Call Locate(5, 6, YOU_YMD, font_size)
        End If
        If YOU_ST <> "" Then
            Call Locate(16, 6, YOU_ST, font_size)
        End If

        If YOU_SAT <> "" Then
            ' Fractional rows are allowed: row 5.4 is y = 1296 twips, a little above row 6 at
            ' 1440, so the satellite line sits just above the date and time line.
            Call Locate(30, 5.4, YOU_SAT, font_size)
        End If

        If YOU_SEND_FREQ <> "" Then
            Call Locate(37, 6, VB6.Format(YOU_SEND_FREQ, "###.00"), font_size)
        End If

        If YOU_SEND_TYPE <> "" Then
            Call Locate(30, 6, YOU_SEND_TYPE, font_size)
        End If
        If YOU_RECIVE_FREQ <> "" Then
            If YOU_SAT <> "" Then
                Call Locate(37, 5.4, VB6.Format(YOU_RECIVE_FREQ, "###.00"), font_size)
            End If
        End If
        If YOU_S_RST <> "" Then
            Call Locate(26, 6, YOU_S_RST, font_size)
        End If
        If YOU_POWER <> "" Then
            Call Locate(35, 7, YOU_POWER, font_size)
        End If

        If INF_KEISEN = "1" Then
            ' Fixed heading and field labels. The NO label has no number beside it, since only
            ' PRINT_EDIT prints INF_NO.
            Call Locate(0, 0, "NO", font_size)
            Call Locate(15, 0, "TO  RADIO", 12)
            Call Locate(0, 1, "Confirming Our QSO", font_size)
            Call Locate(0, 12, "TNX  FB  QSO.  PSE QSL TNX.  Via JARL/Direct", font_size)
            Call Locate(0, 10, "RMKS", font_size)
            Call Locate(0, 8, "ANT", font_size)
            Call Locate(0, 7, "RIG", font_size)
            Call Locate(30, 7, "INPUT       W", font_size)
            Call Locate(9, 4.5, "DATE     JST/UTC   RST   2WAY   MHZ", font_size)
            With Printer
                'Printer のスケールをtwip単位に変更
                .ScaleMode = 1
                ' 直線のスタイル  0:実線 1:破線 2:点線
                .DrawStyle = 2
                ' 直線の太さ
                .DrawWidth = 2
                ' 直線を描画
                .Line(360, 240, 1800, 240)
                ' Together with the line above, these dotted lines run from x 360 to 1800 (columns
                ' 3 to 15) at y 240 and 960, which are rows 1 and 4 in Locate units.
                .Line(360, 960, 1800, 960)

                ' Solid grid in twips: horizontal lines at y 1080, 1296, 1680, 1920, 2400 and
                ' 2880, which are rows 4.5, 5.4, 7, 8, 10 and 12, each running from x 0 to 5400
                ' (column 45).
                .DrawStyle = 0
                .Line(0, 180 * 6, 450 * 12, 180 * 6)
                .Line(0, 216 * 6, 450 * 12, 216 * 6)
                .Line(0, 280 * 6, 450 * 12, 280 * 6)
                .Line(0, 320 * 6, 450 * 12, 320 * 6)
                .Line(0, 400 * 6, 450 * 12, 400 * 6)
                .Line(0, 480 * 6, 450 * 12, 480 * 6)

                .Line(0, 180 * 6, 0, 480 * 6)

                ' Vertical lines at x 1800, 2880, 3480 and 4320 (columns 15, 24, 29 and 36) divide
                ' only the band from row 4.5 to row 7. Those at x 0, 480 and 5076 (columns 0, 4
                ' and 42.3) run down to row 12.
                .Line(150 * 12, 180 * 6, 150 * 12, 280 * 6)
                .Line(240 * 12, 180 * 6, 240 * 12, 280 * 6)
                .Line(290 * 12, 180 * 6, 290 * 12, 280 * 6)

                .Line(360 * 12, 180 * 6, 360 * 12, 280 * 6)
                .Line(40 * 12, 180 * 6, 40 * 12, 480 * 6)
                .Line(423 * 12, 180 * 6, 423 * 12, 480 * 6)

            End With
        End If

        Printer.NewPage()
        Printer.EndDoc()

    End Sub

    ''' <summary>
    ''' Places one text item. The font size is set first, then the position in twips from X times
    ''' 120 and Y times 240, so each call starts from its own coordinates, whatever the previous
    ''' Print left. Example: Locate(5, 15, text, 10) prints at (600, 3600) in 10 point. A size of 0
    ''' or less prints nothing, which is how the layout hides an item.
    ''' </summary>
    Private Sub Locate(ByRef X As Single, ByRef Y As Single, ByRef myStr As String, ByRef point As Short)
        If point <= 0 Then Exit Sub

        Printer.FontSize = point
        With Printer
            'Printer のスケールをtwip単位に変更
            .ScaleMode = 1
            .CurrentX = X * 120
            .CurrentY = Y * 240
        End With
        Printer.Print(myStr)
    End Sub

    'WAIT処理
    Public Function WaitTimer1(ByRef sc As Single) As Double
        ' Busy-waits for sc seconds while DoEvents keeps the forms responsive, so other event
        ' handlers can run in the middle of the caller. Example: starting at Timer 100.0 with sc
        ' 1.5, the loop ends once Timer passes 101.5.
        Dim start_time2 As Single        'WAIT用開始時刻退避
        wait_sw = 1
        start_time2 = VB.Timer()
        ' Timer goes back to 0 at midnight, which also ends the wait.
        Do While (VB.Timer() <= start_time2 + sc) And (VB.Timer() >= start_time2)
            Application.DoEvents()
        Loop

        ' The return value is the Timer reading at the end of the wait, in seconds since midnight.
        WaitTimer1 = VB.Timer()
        wait_sw = 0

    End Function

    ''' <summary>
    ''' Gives a Graphics object that draws on the PictureBox's own bitmap and creates that bitmap at
    ''' the size of the client area the first time. Later calls reuse the bitmap, so drawings build
    ''' up, and its size stays as first made even if the box is resized. The caller has to dispose
    ''' the Graphics and refresh the box for the drawing to appear, and a zero width or height makes
    ''' the Bitmap constructor throw.
    ''' </summary>
    Public Function AutoGraphics(ByVal picSource As PictureBox) As Graphics

        If picSource.Image Is Nothing Then
            '画像が読み込まれていない時

            'PictureBoxと同じ大きさのBitmapを作成
            picSource.Image = New Bitmap( _
                picSource.ClientRectangle.Width, _
                picSource.ClientRectangle.Height)
        End If

        'Bitmapに描画するGraphicsを返す
        Return Graphics.FromImage(picSource.Image)

    End Function


End Module
