' Fills this settings form from klog.ini in the program's folder when the form loads. Most entries
' hold comma-separated text. Each is read with GetINIValue, and an "ERROR" result is swapped for
' three commas so it splits into empty fields. The first three fields go to three numbered text
' boxes, and the rest either fills a fourth box or only stays in the entry's TMP_ variable. A few
' entries are single values that set a check box, a pair of option buttons, the font combo box and
' one text box. Command3's click handler runs last, once every control has been filled.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Partial Friend Class Form8
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Every comma-list block below has the same shape, so the CALL block explains all of them;
	''' only the key, the variable and the boxes change. The TMP_ and INF_ variables aren't declared
	''' in this method, so what they hold after loading outlives it.
	''' </summary>
	Private Sub Form8_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' This printer object is used only for its font list, which fills Combo1 further down.
		Dim PR As New Printer
		Dim i As Short
		' Called before any INI value is read or any control is filled.
		MESH_OFF()
		' Each key is read from the INFOMATION section of klog.ini in the folder the program runs
		' from; the full path is rebuilt for every read.
		TMP_CALL = GetINIValue("CALL", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		' GetINIValue reports a failed read as the text "ERROR". Swapping it for three commas
		' makes the split below give four empty fields instead of putting "ERROR" in a box.
		If TMP_CALL = "ERROR" Then
			TMP_CALL = ",,,"
		End If
		' InStr gives the 1-based position of the first comma, or 0 when there is none, so
		' subtracting 1 gives the field's length. A result of 0 (comma first, empty field) or -1
		' (no comma left) clears the box instead of calling Left.
		If VB.InStr(TMP_CALL, ",") - 1 <= 0 Then
			Text11.Text = ""
		Else
			' Left keeps the characters before the first comma: for "a,b,,d" this gives "a".
			Text11.Text = VB.Left(TMP_CALL, VB.InStr(TMP_CALL, ",") - 1)
		End If
		' Drops the first field and its comma, so "a,b,,d" becomes "b,,d". With no comma, InStr is
		' 0 and Mid from position 1 returns the whole string, so the text carries on to the next
		' step rather than being lost.
		TMP_CALL = VB.Mid(TMP_CALL, VB.InStr(TMP_CALL, ",") + 1)
		If VB.InStr(TMP_CALL, ",") - 1 <= 0 Then
			Text12.Text = ""
		Else
			Text12.Text = VB.Left(TMP_CALL, VB.InStr(TMP_CALL, ",") - 1)
		End If
		TMP_CALL = VB.Mid(TMP_CALL, VB.InStr(TMP_CALL, ",") + 1)
		' At this point "a,b,,d" has become ",d". The comma sits at position 1, so the length is 0
		' and Text13 is cleared; this is how an empty middle field stays empty.
		If VB.InStr(TMP_CALL, ",") - 1 <= 0 Then
			Text13.Text = ""
		Else
			Text13.Text = VB.Left(TMP_CALL, VB.InStr(TMP_CALL, ",") - 1)
		End If
		TMP_CALL = VB.Mid(TMP_CALL, VB.InStr(TMP_CALL, ",") + 1)
		' Everything after the third comma goes to the fourth box unsplit, so "a,b,c,d,e" puts
		' "d,e" here. A value with no comma passes through the three steps unchanged and lands
		' whole in this box, leaving the first three empty. A comma typed inside a field can't be
		' told from a separator, so it pushes later text into the next box.
		Text1.Text = TMP_CALL
		' ZIP repeats the CALL block, with Text14 to Text16 for the fields and Text2 for the rest.
		TMP_ZIP = GetINIValue("ZIP", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_ZIP = "ERROR" Then
			TMP_ZIP = ",,,"
		End If
		If VB.InStr(TMP_ZIP, ",") - 1 <= 0 Then
			Text14.Text = ""
		Else
			Text14.Text = VB.Left(TMP_ZIP, VB.InStr(TMP_ZIP, ",") - 1)
		End If
		TMP_ZIP = VB.Mid(TMP_ZIP, VB.InStr(TMP_ZIP, ",") + 1)
		If VB.InStr(TMP_ZIP, ",") - 1 <= 0 Then
			Text15.Text = ""
		Else
			Text15.Text = VB.Left(TMP_ZIP, VB.InStr(TMP_ZIP, ",") - 1)
		End If
		TMP_ZIP = VB.Mid(TMP_ZIP, VB.InStr(TMP_ZIP, ",") + 1)
		If VB.InStr(TMP_ZIP, ",") - 1 <= 0 Then
			Text16.Text = ""
		Else
			Text16.Text = VB.Left(TMP_ZIP, VB.InStr(TMP_ZIP, ",") - 1)
		End If
		TMP_ZIP = VB.Mid(TMP_ZIP, VB.InStr(TMP_ZIP, ",") + 1)
		' After this line TMP_ZIP holds the same text as Text2, as happens for each of the first
		' ten keys.
		Text2.Text = TMP_ZIP
		' ADR1 and ADR2 fill Text17 to Text22 and Text3 to Text4 in the same way.
		TMP_ADR1 = GetINIValue("ADR1", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_ADR1 = "ERROR" Then
			TMP_ADR1 = ",,,"
		End If
		If VB.InStr(TMP_ADR1, ",") - 1 <= 0 Then
			Text17.Text = ""
		Else
			Text17.Text = VB.Left(TMP_ADR1, VB.InStr(TMP_ADR1, ",") - 1)
		End If
		TMP_ADR1 = VB.Mid(TMP_ADR1, VB.InStr(TMP_ADR1, ",") + 1)
		If VB.InStr(TMP_ADR1, ",") - 1 <= 0 Then
			Text18.Text = ""
		Else
			Text18.Text = VB.Left(TMP_ADR1, VB.InStr(TMP_ADR1, ",") - 1)
		End If
		TMP_ADR1 = VB.Mid(TMP_ADR1, VB.InStr(TMP_ADR1, ",") + 1)
		If VB.InStr(TMP_ADR1, ",") - 1 <= 0 Then
			Text19.Text = ""
		Else
			Text19.Text = VB.Left(TMP_ADR1, VB.InStr(TMP_ADR1, ",") - 1)
		End If
		TMP_ADR1 = VB.Mid(TMP_ADR1, VB.InStr(TMP_ADR1, ",") + 1)
		Text3.Text = TMP_ADR1
		TMP_ADR2 = GetINIValue("ADR2", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_ADR2 = "ERROR" Then
			TMP_ADR2 = ",,,"
		End If
		If VB.InStr(TMP_ADR2, ",") - 1 <= 0 Then
			Text20.Text = ""
		Else
			Text20.Text = VB.Left(TMP_ADR2, VB.InStr(TMP_ADR2, ",") - 1)
		End If
		TMP_ADR2 = VB.Mid(TMP_ADR2, VB.InStr(TMP_ADR2, ",") + 1)
		If VB.InStr(TMP_ADR2, ",") - 1 <= 0 Then
			Text21.Text = ""
		Else
			Text21.Text = VB.Left(TMP_ADR2, VB.InStr(TMP_ADR2, ",") - 1)
		End If
		TMP_ADR2 = VB.Mid(TMP_ADR2, VB.InStr(TMP_ADR2, ",") + 1)
		If VB.InStr(TMP_ADR2, ",") - 1 <= 0 Then
			Text22.Text = ""
		Else
			Text22.Text = VB.Left(TMP_ADR2, VB.InStr(TMP_ADR2, ",") - 1)
		End If
		TMP_ADR2 = VB.Mid(TMP_ADR2, VB.InStr(TMP_ADR2, ",") + 1)
		Text4.Text = TMP_ADR2
		' NAME and RIG fill Text23 to Text28 and Text5 to Text6.
		TMP_NAME = GetINIValue("NAME", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_NAME = "ERROR" Then
			TMP_NAME = ",,,"
		End If
		If VB.InStr(TMP_NAME, ",") - 1 <= 0 Then
			Text23.Text = ""
		Else
			Text23.Text = VB.Left(TMP_NAME, VB.InStr(TMP_NAME, ",") - 1)
		End If
		TMP_NAME = VB.Mid(TMP_NAME, VB.InStr(TMP_NAME, ",") + 1)
		If VB.InStr(TMP_NAME, ",") - 1 <= 0 Then
			Text24.Text = ""
		Else
			Text24.Text = VB.Left(TMP_NAME, VB.InStr(TMP_NAME, ",") - 1)
		End If
		TMP_NAME = VB.Mid(TMP_NAME, VB.InStr(TMP_NAME, ",") + 1)
		If VB.InStr(TMP_NAME, ",") - 1 <= 0 Then
			Text25.Text = ""
		Else
			Text25.Text = VB.Left(TMP_NAME, VB.InStr(TMP_NAME, ",") - 1)
		End If
		TMP_NAME = VB.Mid(TMP_NAME, VB.InStr(TMP_NAME, ",") + 1)
		Text5.Text = TMP_NAME
		TMP_RIG = GetINIValue("RIG", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_RIG = "ERROR" Then
			TMP_RIG = ",,,"
		End If
		If VB.InStr(TMP_RIG, ",") - 1 <= 0 Then
			Text26.Text = ""
		Else
			Text26.Text = VB.Left(TMP_RIG, VB.InStr(TMP_RIG, ",") - 1)
		End If
		TMP_RIG = VB.Mid(TMP_RIG, VB.InStr(TMP_RIG, ",") + 1)
		If VB.InStr(TMP_RIG, ",") - 1 <= 0 Then
			Text27.Text = ""
		Else
			Text27.Text = VB.Left(TMP_RIG, VB.InStr(TMP_RIG, ",") - 1)
		End If
		TMP_RIG = VB.Mid(TMP_RIG, VB.InStr(TMP_RIG, ",") + 1)
		If VB.InStr(TMP_RIG, ",") - 1 <= 0 Then
			Text28.Text = ""
		Else
			Text28.Text = VB.Left(TMP_RIG, VB.InStr(TMP_RIG, ",") - 1)
		End If
		TMP_RIG = VB.Mid(TMP_RIG, VB.InStr(TMP_RIG, ",") + 1)
		Text6.Text = TMP_RIG
		' ANT1 and ANT2 fill Text29 to Text34 and Text7 to Text8.
		TMP_ANT1 = GetINIValue("ANT1", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_ANT1 = "ERROR" Then
			TMP_ANT1 = ",,,"
		End If
		If VB.InStr(TMP_ANT1, ",") - 1 <= 0 Then
			Text29.Text = ""
		Else
			Text29.Text = VB.Left(TMP_ANT1, VB.InStr(TMP_ANT1, ",") - 1)
		End If
		TMP_ANT1 = VB.Mid(TMP_ANT1, VB.InStr(TMP_ANT1, ",") + 1)
		If VB.InStr(TMP_ANT1, ",") - 1 <= 0 Then
			Text30.Text = ""
		Else
			Text30.Text = VB.Left(TMP_ANT1, VB.InStr(TMP_ANT1, ",") - 1)
		End If
		TMP_ANT1 = VB.Mid(TMP_ANT1, VB.InStr(TMP_ANT1, ",") + 1)
		If VB.InStr(TMP_ANT1, ",") - 1 <= 0 Then
			Text31.Text = ""
		Else
			Text31.Text = VB.Left(TMP_ANT1, VB.InStr(TMP_ANT1, ",") - 1)
		End If
		TMP_ANT1 = VB.Mid(TMP_ANT1, VB.InStr(TMP_ANT1, ",") + 1)
		Text7.Text = TMP_ANT1
		TMP_ANT2 = GetINIValue("ANT2", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_ANT2 = "ERROR" Then
			TMP_ANT2 = ",,,"
		End If
		If VB.InStr(TMP_ANT2, ",") - 1 <= 0 Then
			Text32.Text = ""
		Else
			Text32.Text = VB.Left(TMP_ANT2, VB.InStr(TMP_ANT2, ",") - 1)
		End If
		TMP_ANT2 = VB.Mid(TMP_ANT2, VB.InStr(TMP_ANT2, ",") + 1)
		If VB.InStr(TMP_ANT2, ",") - 1 <= 0 Then
			Text33.Text = ""
		Else
			Text33.Text = VB.Left(TMP_ANT2, VB.InStr(TMP_ANT2, ",") - 1)
		End If
		TMP_ANT2 = VB.Mid(TMP_ANT2, VB.InStr(TMP_ANT2, ",") + 1)
		If VB.InStr(TMP_ANT2, ",") - 1 <= 0 Then
			Text34.Text = ""
		Else
			Text34.Text = VB.Left(TMP_ANT2, VB.InStr(TMP_ANT2, ",") - 1)
		End If
		TMP_ANT2 = VB.Mid(TMP_ANT2, VB.InStr(TMP_ANT2, ",") + 1)
		Text8.Text = TMP_ANT2
		' RMKS1 and RMKS2 fill Text35 to Text40 and Text9 to Text10.
		TMP_RMKS1 = GetINIValue("RMKS1", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_RMKS1 = "ERROR" Then
			TMP_RMKS1 = ",,,"
		End If
		If VB.InStr(TMP_RMKS1, ",") - 1 <= 0 Then
			Text35.Text = ""
		Else
			Text35.Text = VB.Left(TMP_RMKS1, VB.InStr(TMP_RMKS1, ",") - 1)
		End If
		TMP_RMKS1 = VB.Mid(TMP_RMKS1, VB.InStr(TMP_RMKS1, ",") + 1)
		If VB.InStr(TMP_RMKS1, ",") - 1 <= 0 Then
			Text36.Text = ""
		Else
			Text36.Text = VB.Left(TMP_RMKS1, VB.InStr(TMP_RMKS1, ",") - 1)
		End If
		TMP_RMKS1 = VB.Mid(TMP_RMKS1, VB.InStr(TMP_RMKS1, ",") + 1)
		If VB.InStr(TMP_RMKS1, ",") - 1 <= 0 Then
			Text37.Text = ""
		Else
			Text37.Text = VB.Left(TMP_RMKS1, VB.InStr(TMP_RMKS1, ",") - 1)
		End If
		TMP_RMKS1 = VB.Mid(TMP_RMKS1, VB.InStr(TMP_RMKS1, ",") + 1)
		Text9.Text = TMP_RMKS1
		TMP_RMKS2 = GetINIValue("RMKS2", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_RMKS2 = "ERROR" Then
			TMP_RMKS2 = ",,,"
		End If
		If VB.InStr(TMP_RMKS2, ",") - 1 <= 0 Then
			Text38.Text = ""
		Else
			Text38.Text = VB.Left(TMP_RMKS2, VB.InStr(TMP_RMKS2, ",") - 1)
		End If
		TMP_RMKS2 = VB.Mid(TMP_RMKS2, VB.InStr(TMP_RMKS2, ",") + 1)
		If VB.InStr(TMP_RMKS2, ",") - 1 <= 0 Then
			Text39.Text = ""
		Else
			Text39.Text = VB.Left(TMP_RMKS2, VB.InStr(TMP_RMKS2, ",") - 1)
		End If
		TMP_RMKS2 = VB.Mid(TMP_RMKS2, VB.InStr(TMP_RMKS2, ",") + 1)
		If VB.InStr(TMP_RMKS2, ",") - 1 <= 0 Then
			Text40.Text = ""
		Else
			Text40.Text = VB.Left(TMP_RMKS2, VB.InStr(TMP_RMKS2, ",") - 1)
		End If
		TMP_RMKS2 = VB.Mid(TMP_RMKS2, VB.InStr(TMP_RMKS2, ",") + 1)
		' Text10 is the last of the fourth boxes; from here on each key fills only three boxes.
		Text10.Text = TMP_RMKS2
		' Y_CALL starts the second run of keys. Each Y_ block splits three fields into the next
		' three boxes, from Text41 onward, and has no fourth box.
		TMP_Y_CALL = GetINIValue("Y_CALL", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_CALL = "ERROR" Then
			TMP_Y_CALL = ",,,"
		End If
		If VB.InStr(TMP_Y_CALL, ",") - 1 <= 0 Then
			Text41.Text = ""
		Else
			Text41.Text = VB.Left(TMP_Y_CALL, VB.InStr(TMP_Y_CALL, ",") - 1)
		End If
		TMP_Y_CALL = VB.Mid(TMP_Y_CALL, VB.InStr(TMP_Y_CALL, ",") + 1)
		If VB.InStr(TMP_Y_CALL, ",") - 1 <= 0 Then
			Text42.Text = ""
		Else
			Text42.Text = VB.Left(TMP_Y_CALL, VB.InStr(TMP_Y_CALL, ",") - 1)
		End If
		TMP_Y_CALL = VB.Mid(TMP_Y_CALL, VB.InStr(TMP_Y_CALL, ",") + 1)
		If VB.InStr(TMP_Y_CALL, ",") - 1 <= 0 Then
			Text43.Text = ""
		Else
			Text43.Text = VB.Left(TMP_Y_CALL, VB.InStr(TMP_Y_CALL, ",") - 1)
		End If
		' This last Mid still runs, so TMP_Y_CALL ends up holding only the text after the third
		' comma, which no control shows. For the ",,," fallback that is an empty string.
		TMP_Y_CALL = VB.Mid(TMP_Y_CALL, VB.InStr(TMP_Y_CALL, ",") + 1)
		' Y_YMD fills Text44 to Text46, and the following keys keep taking three boxes each in
		' order.
		TMP_Y_YMD = GetINIValue("Y_YMD", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_YMD = "ERROR" Then
			TMP_Y_YMD = ",,,"
		End If
		If VB.InStr(TMP_Y_YMD, ",") - 1 <= 0 Then
			Text44.Text = ""
		Else
			Text44.Text = VB.Left(TMP_Y_YMD, VB.InStr(TMP_Y_YMD, ",") - 1)
		End If
		TMP_Y_YMD = VB.Mid(TMP_Y_YMD, VB.InStr(TMP_Y_YMD, ",") + 1)
		If VB.InStr(TMP_Y_YMD, ",") - 1 <= 0 Then
			Text45.Text = ""
		Else
			Text45.Text = VB.Left(TMP_Y_YMD, VB.InStr(TMP_Y_YMD, ",") - 1)
		End If
		TMP_Y_YMD = VB.Mid(TMP_Y_YMD, VB.InStr(TMP_Y_YMD, ",") + 1)
		If VB.InStr(TMP_Y_YMD, ",") - 1 <= 0 Then
			Text46.Text = ""
		Else
			Text46.Text = VB.Left(TMP_Y_YMD, VB.InStr(TMP_Y_YMD, ",") - 1)
		End If
		TMP_Y_YMD = VB.Mid(TMP_Y_YMD, VB.InStr(TMP_Y_YMD, ",") + 1)
		' Y_ST, Y_QRA, Y_QTH and Y_SAT follow in that order, filling Text47 through Text58.
		TMP_Y_ST = GetINIValue("Y_ST", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_ST = "ERROR" Then
			TMP_Y_ST = ",,,"
		End If
		If VB.InStr(TMP_Y_ST, ",") - 1 <= 0 Then
			Text47.Text = ""
		Else
			Text47.Text = VB.Left(TMP_Y_ST, VB.InStr(TMP_Y_ST, ",") - 1)
		End If
		TMP_Y_ST = VB.Mid(TMP_Y_ST, VB.InStr(TMP_Y_ST, ",") + 1)
		If VB.InStr(TMP_Y_ST, ",") - 1 <= 0 Then
			Text48.Text = ""
		Else
			Text48.Text = VB.Left(TMP_Y_ST, VB.InStr(TMP_Y_ST, ",") - 1)
		End If
		TMP_Y_ST = VB.Mid(TMP_Y_ST, VB.InStr(TMP_Y_ST, ",") + 1)
		If VB.InStr(TMP_Y_ST, ",") - 1 <= 0 Then
			Text49.Text = ""
		Else
			Text49.Text = VB.Left(TMP_Y_ST, VB.InStr(TMP_Y_ST, ",") - 1)
		End If
		TMP_Y_ST = VB.Mid(TMP_Y_ST, VB.InStr(TMP_Y_ST, ",") + 1)
		TMP_Y_QRA = GetINIValue("Y_QRA", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_QRA = "ERROR" Then
			TMP_Y_QRA = ",,,"
		End If
		If VB.InStr(TMP_Y_QRA, ",") - 1 <= 0 Then
			Text50.Text = ""
		Else
			Text50.Text = VB.Left(TMP_Y_QRA, VB.InStr(TMP_Y_QRA, ",") - 1)
		End If
		TMP_Y_QRA = VB.Mid(TMP_Y_QRA, VB.InStr(TMP_Y_QRA, ",") + 1)
		If VB.InStr(TMP_Y_QRA, ",") - 1 <= 0 Then
			Text51.Text = ""
		Else
			Text51.Text = VB.Left(TMP_Y_QRA, VB.InStr(TMP_Y_QRA, ",") - 1)
		End If
		TMP_Y_QRA = VB.Mid(TMP_Y_QRA, VB.InStr(TMP_Y_QRA, ",") + 1)
		If VB.InStr(TMP_Y_QRA, ",") - 1 <= 0 Then
			Text52.Text = ""
		Else
			Text52.Text = VB.Left(TMP_Y_QRA, VB.InStr(TMP_Y_QRA, ",") - 1)
		End If
		TMP_Y_QRA = VB.Mid(TMP_Y_QRA, VB.InStr(TMP_Y_QRA, ",") + 1)
		TMP_Y_QTH = GetINIValue("Y_QTH", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_QTH = "ERROR" Then
			TMP_Y_QTH = ",,,"
		End If
		If VB.InStr(TMP_Y_QTH, ",") - 1 <= 0 Then
			Text53.Text = ""
		Else
			Text53.Text = VB.Left(TMP_Y_QTH, VB.InStr(TMP_Y_QTH, ",") - 1)
		End If
		TMP_Y_QTH = VB.Mid(TMP_Y_QTH, VB.InStr(TMP_Y_QTH, ",") + 1)
		If VB.InStr(TMP_Y_QTH, ",") - 1 <= 0 Then
			Text54.Text = ""
		Else
			Text54.Text = VB.Left(TMP_Y_QTH, VB.InStr(TMP_Y_QTH, ",") - 1)
		End If
		TMP_Y_QTH = VB.Mid(TMP_Y_QTH, VB.InStr(TMP_Y_QTH, ",") + 1)
		If VB.InStr(TMP_Y_QTH, ",") - 1 <= 0 Then
			Text55.Text = ""
		Else
			Text55.Text = VB.Left(TMP_Y_QTH, VB.InStr(TMP_Y_QTH, ",") - 1)
		End If
		TMP_Y_QTH = VB.Mid(TMP_Y_QTH, VB.InStr(TMP_Y_QTH, ",") + 1)
		TMP_Y_SAT = GetINIValue("Y_SAT", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_SAT = "ERROR" Then
			TMP_Y_SAT = ",,,"
		End If
		If VB.InStr(TMP_Y_SAT, ",") - 1 <= 0 Then
			Text56.Text = ""
		Else
			Text56.Text = VB.Left(TMP_Y_SAT, VB.InStr(TMP_Y_SAT, ",") - 1)
		End If
		TMP_Y_SAT = VB.Mid(TMP_Y_SAT, VB.InStr(TMP_Y_SAT, ",") + 1)
		If VB.InStr(TMP_Y_SAT, ",") - 1 <= 0 Then
			Text57.Text = ""
		Else
			Text57.Text = VB.Left(TMP_Y_SAT, VB.InStr(TMP_Y_SAT, ",") - 1)
		End If
		TMP_Y_SAT = VB.Mid(TMP_Y_SAT, VB.InStr(TMP_Y_SAT, ",") + 1)
		If VB.InStr(TMP_Y_SAT, ",") - 1 <= 0 Then
			Text58.Text = ""
		Else
			Text58.Text = VB.Left(TMP_Y_SAT, VB.InStr(TMP_Y_SAT, ",") - 1)
		End If
		TMP_Y_SAT = VB.Mid(TMP_Y_SAT, VB.InStr(TMP_Y_SAT, ",") + 1)
		' The send entries, frequency then type, fill Text59 to Text64, and the receive entries
		' after them fill Text65 to Text70.
		TMP_Y_SEND_FREQ = GetINIValue("Y_SEND_FREQ", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_SEND_FREQ = "ERROR" Then
			TMP_Y_SEND_FREQ = ",,,"
		End If
		If VB.InStr(TMP_Y_SEND_FREQ, ",") - 1 <= 0 Then
			Text59.Text = ""
		Else
			Text59.Text = VB.Left(TMP_Y_SEND_FREQ, VB.InStr(TMP_Y_SEND_FREQ, ",") - 1)
		End If
		TMP_Y_SEND_FREQ = VB.Mid(TMP_Y_SEND_FREQ, VB.InStr(TMP_Y_SEND_FREQ, ",") + 1)
		If VB.InStr(TMP_Y_SEND_FREQ, ",") - 1 <= 0 Then
			Text60.Text = ""
		Else
			Text60.Text = VB.Left(TMP_Y_SEND_FREQ, VB.InStr(TMP_Y_SEND_FREQ, ",") - 1)
		End If
		TMP_Y_SEND_FREQ = VB.Mid(TMP_Y_SEND_FREQ, VB.InStr(TMP_Y_SEND_FREQ, ",") + 1)
		If VB.InStr(TMP_Y_SEND_FREQ, ",") - 1 <= 0 Then
			Text61.Text = ""
		Else
			Text61.Text = VB.Left(TMP_Y_SEND_FREQ, VB.InStr(TMP_Y_SEND_FREQ, ",") - 1)
		End If
		TMP_Y_SEND_FREQ = VB.Mid(TMP_Y_SEND_FREQ, VB.InStr(TMP_Y_SEND_FREQ, ",") + 1)
		TMP_Y_SEND_TYPE = GetINIValue("Y_SEND_TYPE", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_SEND_TYPE = "ERROR" Then
			TMP_Y_SEND_TYPE = ",,,"
		End If
		If VB.InStr(TMP_Y_SEND_TYPE, ",") - 1 <= 0 Then
			Text62.Text = ""
		Else
			Text62.Text = VB.Left(TMP_Y_SEND_TYPE, VB.InStr(TMP_Y_SEND_TYPE, ",") - 1)
		End If
		TMP_Y_SEND_TYPE = VB.Mid(TMP_Y_SEND_TYPE, VB.InStr(TMP_Y_SEND_TYPE, ",") + 1)
		If VB.InStr(TMP_Y_SEND_TYPE, ",") - 1 <= 0 Then
			Text63.Text = ""
		Else
			Text63.Text = VB.Left(TMP_Y_SEND_TYPE, VB.InStr(TMP_Y_SEND_TYPE, ",") - 1)
		End If
		TMP_Y_SEND_TYPE = VB.Mid(TMP_Y_SEND_TYPE, VB.InStr(TMP_Y_SEND_TYPE, ",") + 1)
		If VB.InStr(TMP_Y_SEND_TYPE, ",") - 1 <= 0 Then
			Text64.Text = ""
		Else
			Text64.Text = VB.Left(TMP_Y_SEND_TYPE, VB.InStr(TMP_Y_SEND_TYPE, ",") - 1)
		End If
		TMP_Y_SEND_TYPE = VB.Mid(TMP_Y_SEND_TYPE, VB.InStr(TMP_Y_SEND_TYPE, ",") + 1)
		TMP_Y_RECIVE_FREQ = GetINIValue("Y_RECIVE_FREQ", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_RECIVE_FREQ = "ERROR" Then
			TMP_Y_RECIVE_FREQ = ",,,"
		End If
		If VB.InStr(TMP_Y_RECIVE_FREQ, ",") - 1 <= 0 Then
			Text65.Text = ""
		Else
			Text65.Text = VB.Left(TMP_Y_RECIVE_FREQ, VB.InStr(TMP_Y_RECIVE_FREQ, ",") - 1)
		End If
		TMP_Y_RECIVE_FREQ = VB.Mid(TMP_Y_RECIVE_FREQ, VB.InStr(TMP_Y_RECIVE_FREQ, ",") + 1)
		If VB.InStr(TMP_Y_RECIVE_FREQ, ",") - 1 <= 0 Then
			Text66.Text = ""
		Else
			Text66.Text = VB.Left(TMP_Y_RECIVE_FREQ, VB.InStr(TMP_Y_RECIVE_FREQ, ",") - 1)
		End If
		TMP_Y_RECIVE_FREQ = VB.Mid(TMP_Y_RECIVE_FREQ, VB.InStr(TMP_Y_RECIVE_FREQ, ",") + 1)
		If VB.InStr(TMP_Y_RECIVE_FREQ, ",") - 1 <= 0 Then
			Text67.Text = ""
		Else
			Text67.Text = VB.Left(TMP_Y_RECIVE_FREQ, VB.InStr(TMP_Y_RECIVE_FREQ, ",") - 1)
		End If
		TMP_Y_RECIVE_FREQ = VB.Mid(TMP_Y_RECIVE_FREQ, VB.InStr(TMP_Y_RECIVE_FREQ, ",") + 1)
		TMP_Y_RECIVE_TYPE = GetINIValue("Y_RECIVE_TYPE", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_RECIVE_TYPE = "ERROR" Then
			TMP_Y_RECIVE_TYPE = ",,,"
		End If
		If VB.InStr(TMP_Y_RECIVE_TYPE, ",") - 1 <= 0 Then
			Text68.Text = ""
		Else
			Text68.Text = VB.Left(TMP_Y_RECIVE_TYPE, VB.InStr(TMP_Y_RECIVE_TYPE, ",") - 1)
		End If
		TMP_Y_RECIVE_TYPE = VB.Mid(TMP_Y_RECIVE_TYPE, VB.InStr(TMP_Y_RECIVE_TYPE, ",") + 1)
		If VB.InStr(TMP_Y_RECIVE_TYPE, ",") - 1 <= 0 Then
			Text69.Text = ""
		Else
			Text69.Text = VB.Left(TMP_Y_RECIVE_TYPE, VB.InStr(TMP_Y_RECIVE_TYPE, ",") - 1)
		End If
		TMP_Y_RECIVE_TYPE = VB.Mid(TMP_Y_RECIVE_TYPE, VB.InStr(TMP_Y_RECIVE_TYPE, ",") + 1)
		If VB.InStr(TMP_Y_RECIVE_TYPE, ",") - 1 <= 0 Then
			Text70.Text = ""
		Else
			Text70.Text = VB.Left(TMP_Y_RECIVE_TYPE, VB.InStr(TMP_Y_RECIVE_TYPE, ",") - 1)
		End If
		TMP_Y_RECIVE_TYPE = VB.Mid(TMP_Y_RECIVE_TYPE, VB.InStr(TMP_Y_RECIVE_TYPE, ",") + 1)
		' Y_S_RST, Y_POWER and Y_BIKOU fill Text71 to Text79, closing the three-box run that
		' started at Text41.
		TMP_Y_S_RST = GetINIValue("Y_S_RST", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_S_RST = "ERROR" Then
			TMP_Y_S_RST = ",,,"
		End If
		If VB.InStr(TMP_Y_S_RST, ",") - 1 <= 0 Then
			Text71.Text = ""
		Else
			Text71.Text = VB.Left(TMP_Y_S_RST, VB.InStr(TMP_Y_S_RST, ",") - 1)
		End If
		TMP_Y_S_RST = VB.Mid(TMP_Y_S_RST, VB.InStr(TMP_Y_S_RST, ",") + 1)
		If VB.InStr(TMP_Y_S_RST, ",") - 1 <= 0 Then
			Text72.Text = ""
		Else
			Text72.Text = VB.Left(TMP_Y_S_RST, VB.InStr(TMP_Y_S_RST, ",") - 1)
		End If
		TMP_Y_S_RST = VB.Mid(TMP_Y_S_RST, VB.InStr(TMP_Y_S_RST, ",") + 1)
		If VB.InStr(TMP_Y_S_RST, ",") - 1 <= 0 Then
			Text73.Text = ""
		Else
			Text73.Text = VB.Left(TMP_Y_S_RST, VB.InStr(TMP_Y_S_RST, ",") - 1)
		End If
		TMP_Y_S_RST = VB.Mid(TMP_Y_S_RST, VB.InStr(TMP_Y_S_RST, ",") + 1)
		TMP_Y_POWER = GetINIValue("Y_POWER", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_POWER = "ERROR" Then
			TMP_Y_POWER = ",,,"
		End If
		If VB.InStr(TMP_Y_POWER, ",") - 1 <= 0 Then
			Text74.Text = ""
		Else
			Text74.Text = VB.Left(TMP_Y_POWER, VB.InStr(TMP_Y_POWER, ",") - 1)
		End If
		TMP_Y_POWER = VB.Mid(TMP_Y_POWER, VB.InStr(TMP_Y_POWER, ",") + 1)
		If VB.InStr(TMP_Y_POWER, ",") - 1 <= 0 Then
			Text75.Text = ""
		Else
			Text75.Text = VB.Left(TMP_Y_POWER, VB.InStr(TMP_Y_POWER, ",") - 1)
		End If
		TMP_Y_POWER = VB.Mid(TMP_Y_POWER, VB.InStr(TMP_Y_POWER, ",") + 1)
		If VB.InStr(TMP_Y_POWER, ",") - 1 <= 0 Then
			Text76.Text = ""
		Else
			Text76.Text = VB.Left(TMP_Y_POWER, VB.InStr(TMP_Y_POWER, ",") - 1)
		End If
		TMP_Y_POWER = VB.Mid(TMP_Y_POWER, VB.InStr(TMP_Y_POWER, ",") + 1)
		TMP_Y_BIKOU = GetINIValue("Y_BIKOU", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_BIKOU = "ERROR" Then
			TMP_Y_BIKOU = ",,,"
		End If
		If VB.InStr(TMP_Y_BIKOU, ",") - 1 <= 0 Then
			Text77.Text = ""
		Else
			Text77.Text = VB.Left(TMP_Y_BIKOU, VB.InStr(TMP_Y_BIKOU, ",") - 1)
		End If
		TMP_Y_BIKOU = VB.Mid(TMP_Y_BIKOU, VB.InStr(TMP_Y_BIKOU, ",") + 1)
		If VB.InStr(TMP_Y_BIKOU, ",") - 1 <= 0 Then
			Text78.Text = ""
		Else
			Text78.Text = VB.Left(TMP_Y_BIKOU, VB.InStr(TMP_Y_BIKOU, ",") - 1)
		End If
		TMP_Y_BIKOU = VB.Mid(TMP_Y_BIKOU, VB.InStr(TMP_Y_BIKOU, ",") + 1)
		If VB.InStr(TMP_Y_BIKOU, ",") - 1 <= 0 Then
			Text79.Text = ""
		Else
			Text79.Text = VB.Left(TMP_Y_BIKOU, VB.InStr(TMP_Y_BIKOU, ",") - 1)
		End If
		' TMP_Y_BIKOU keeps its text after the third comma, like the other Y_ variables. Text80 is
		' skipped here: NO fills it below, and the split resumes at Text81 for Y_NO.
		TMP_Y_BIKOU = VB.Mid(TMP_Y_BIKOU, VB.InStr(TMP_Y_BIKOU, ",") + 1)
		' KEISEN is a single flag rather than a comma list, so a failed read falls back to "0"
		' instead of three commas.
		INF_KEISEN = GetINIValue("KEISEN", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If INF_KEISEN = "ERROR" Then
			INF_KEISEN = "0"
		End If
		' Only the exact text "0" unchecks Check1; any other value, including an empty one, checks
		' it.
		If INF_KEISEN = "0" Then
			Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
		Else
			Check1.CheckState = System.Windows.Forms.CheckState.Checked
		End If
		' PRINT is read the same way, with the same "0" fallback for a failed read.
		INF_PRINT = GetINIValue("PRINT", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If INF_PRINT = "ERROR" Then
			INF_PRINT = "0"
		End If
		' "0" selects Option2 and any other value selects Option1. Both buttons are set on each
		' branch, so exactly one of the pair is set here.
		If INF_PRINT = "0" Then
			Option1.Checked = False
			Option2.Checked = True
		Else
			Option1.Checked = True
			Option2.Checked = False
		End If
		' A failed FONT read falls back to a fixed default font name.
		INF_FONT = GetINIValue("FONT", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If INF_FONT = "ERROR" Then
			INF_FONT = "ＭＳ 明朝"
		End If
		' Combo1's text is set from the saved name before any item is added to its list.
		Combo1.Text = INF_FONT
		' Adds each font the printer object reports, indexed 0 to FontCount - 1. With a count of
		' zero the loop doesn't run and no items are added.
		For i = 0 To PR.FontCount - 1
			Combo1.Items.Add(PR.Fonts(i))
		Next 
		' NO is taken whole: a failed read leaves Text80 empty, and commas in the value are kept
		' as they are.
		INF_NO = GetINIValue("NO", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If INF_NO = "ERROR" Then
			INF_NO = ""
		End If
		Text80.Text = INF_NO
		' Y_NO is split like the other Y_ keys, into Text81 to Text83.
		TMP_Y_NO = GetINIValue("Y_NO", "INFOMATION", My.Application.Info.DirectoryPath & "\klog.ini")
		If TMP_Y_NO = "ERROR" Then
			TMP_Y_NO = ",,,"
		End If
		If VB.InStr(TMP_Y_NO, ",") - 1 <= 0 Then
			Text81.Text = ""
		Else
			Text81.Text = VB.Left(TMP_Y_NO, VB.InStr(TMP_Y_NO, ",") - 1)
		End If
		TMP_Y_NO = VB.Mid(TMP_Y_NO, VB.InStr(TMP_Y_NO, ",") + 1)
		If VB.InStr(TMP_Y_NO, ",") - 1 <= 0 Then
			Text82.Text = ""
		Else
			Text82.Text = VB.Left(TMP_Y_NO, VB.InStr(TMP_Y_NO, ",") - 1)
		End If
		TMP_Y_NO = VB.Mid(TMP_Y_NO, VB.InStr(TMP_Y_NO, ",") + 1)
		If VB.InStr(TMP_Y_NO, ",") - 1 <= 0 Then
			Text83.Text = ""
		Else
			Text83.Text = VB.Left(TMP_Y_NO, VB.InStr(TMP_Y_NO, ",") - 1)
		End If
		' As with the other Y_ keys, the text after the third comma stays only in TMP_Y_NO.
		TMP_Y_NO = VB.Mid(TMP_Y_NO, VB.InStr(TMP_Y_NO, ",") + 1)
		' Command3's click handler is called directly, with itself as sender and a new EventArgs,
		' after every control above has its loaded value.
		Call Command3_Click(Command3, New System.EventArgs())
		
	End Sub
End Class
