' Renders a brake report through System.Drawing printing: a graph page plotted against kPa, a page
' of brake pressures and retardation tables, and a specification sheet, or the specification sheet
' alone. PrintMain_Graph or subPrintMain_Spec stores the header texts, sets PageNo and shows the
' printer dialog and then a preview. While the preview is open, pDocument_PrintPage draws the page
' PageNo names and moves PageNo on. Text goes through PrintText, which draws at the shared cursor
' XPosText/YPosText offset by the page margins and then moves the cursor right or down a line;
' PrintLine draws lines with the same margin offset. The values come from module-level globals,
' the globarrstrInfoTexts text table and the forms frmGraph and frmRegDescr, so these must be
' filled before printing starts, and each page opens with a call that puts the cursor back at the
' top left, because the cursor carries over from one page to the next.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

''' <summary>
''' Keeps the print state in instance fields: header texts, text cursor, graph origin, margins and
''' page counter. One instance therefore renders one document at a time, and what a drawing method
''' produces depends on the order in which the methods before it ran.
''' </summary>
Friend Class clsPrint

    ''' <summary>
    ''' Vehicle registration text for the page header. PrintMain_Graph or subPrintMain_Spec sets it
    ''' before the dialog opens, and PrintHeader reads it later when the preview asks for pages;
    ''' page 4 also passes it to subPrintMM.
    ''' </summary>
    Private m_RegNo_Veh As String
    Private Property RegNoVeh() As String
        Get
            Return m_RegNo_Veh
        End Get
        Set(ByVal Value As String)
            m_RegNo_Veh = Value
        End Set
    End Property

    ''' <summary>
    ''' Trailer registration text. It is set and read the same way as the vehicle one and is printed
    ''' bold at X 150 on the header's trailer row.
    ''' </summary>
    Private m_RegNo_Tra As String
    Private Property RegNoTra() As String
        Get
            Return m_RegNo_Tra
        End Get
        Set(ByVal Value As String)
            m_RegNo_Tra = Value
        End Set
    End Property

    ''' <summary>
    ''' Vehicle description. PrintHeader trims it and prints it at X 400, where it ends the vehicle
    ''' row.
    ''' </summary>
    Private m_Descr_Veh As String
    Private Property DescrVeh() As String
        Get
            Return m_Descr_Veh
        End Get
        Set(ByVal Value As String)
            m_Descr_Veh = Value
        End Set
    End Property

    ''' <summary>
    ''' Trailer description. It is trimmed and printed at X 400, where it ends the trailer row of
    ''' the header.
    ''' </summary>
    Private m_Descr_Tra As String
    Private Property DescrTra() As String
        Get
            Return m_Descr_Tra
        End Get
        Set(ByVal Value As String)
            m_Descr_Tra = Value
        End Set
    End Property

    ''' <summary>
    ''' Correction text. It is trimmed and printed bold at X 150 on the header row that starts with
    ''' the upper-cased globarrstrInfoTexts(73).
    ''' </summary>
    Private m_Corr As String
    Private Property Corr() As String
        Get
            Return m_Corr
        End Get
        Set(ByVal Value As String)
            m_Corr = Value
        End Set
    End Property

    ''' <summary>
    ''' Pre-pressure text. It is appended, trimmed and after two spaces, to the upper-cased
    ''' globarrstrInfoTexts(58) on its own header line.
    ''' </summary>
    Private m_PrePress As String
    Private Property PrePress() As String
        Get
            Return m_PrePress
        End Get
        Set(ByVal Value As String)
            m_PrePress = Value
        End Set
    End Property

    ''' <summary>
    ''' Text cursor X, relative to the left margin. PrintText draws at this position and then adds
    ''' the measured text width, or sets it back to 0 when it ends a line. Callers assign it
    ''' directly to place a column or right-align a value.
    ''' </summary>
    Private m_XPosText As Single
    Private Property XPosText() As Single
        Get
            Return m_XPosText
        End Get
        Set(ByVal Value As Single)
            m_XPosText = Value
        End Set
    End Property

    ''' <summary>
    ''' Text cursor Y, relative to the top margin. PrintText adds one font line height each time it
    ''' ends a line. Nothing resets it between pages, so every page starts with a call that sets it
    ''' to 0.
    ''' </summary>
    Private m_YPosText As Single
    Private Property YPosText() As Single
        Get
            Return m_YPosText
        End Get
        Set(ByVal Value As Single)
            m_YPosText = Value
        End Set
    End Property

    ''' <summary>
    ''' Graph origin X, the point where the axes meet; DrawPic2 sets it to 150. The limit, data and
    ''' legend methods place every point relative to it, so they give correct positions only after
    ''' DrawPic2 has run on the same page.
    ''' </summary>
    Private m_XPosGra As Single
    Private Property XPosGra() As Single
        Get
            Return m_XPosGra
        End Get
        Set(ByVal Value As Single)
            m_XPosGra = Value
        End Set
    End Property

    ''' <summary>
    ''' Graph origin Y, set to 750 by DrawPic2. Page Y grows downward, so values plotted upward are
    ''' subtracted from it and legend items below the graph are added to it.
    ''' </summary>
    Private m_YPosGra As Single
    Private Property YPosGra() As Single
        Get
            Return m_YPosGra
        End Get
        Set(ByVal Value As Single)
            m_YPosGra = Value
        End Set
    End Property

    ''' <summary>
    ''' Margin offsets, copied from MarginBounds at the start of every page. PrintText and PrintLine
    ''' add them to every coordinate, so every other position in this class is relative to the
    ''' margin corner.
    ''' </summary>
    Private m_TopMargin As Single
    Private m_LeftMargin As Single

    ''' <summary>
    ''' The page pDocument_PrintPage renders next: 1 to 3 for the full report, or 4 for the
    ''' specification sheet alone.
    ''' </summary>
    Private m_PageNo As Short
    Private Property PageNo() As Short
        Get
            Return m_PageNo
        End Get
        Set(ByVal Value As Short)
            m_PageNo = Value
        End Set
    End Property

    ''' <summary>
    ''' Draws one piece of text at the cursor and then moves the cursor. Ending a line adds the
    ''' font's line height to Y and sets X back to 0; otherwise X grows by the measured width, so
    ''' the next call continues on the same line. For example, at X 150 a text 80 wide leaves X at
    ''' 230. A call with an empty text that ends the line serves as a line feed. The font and brush
    ''' are made for each call and disposed at the end.
    ''' </summary>
    Private Sub PrintText(ByVal sFont As String, ByVal sFontSize As Single, ByVal bBold As Boolean, ByVal bNewLine As Boolean, ByVal Text As String, ByVal Canvas As System.Drawing.Graphics)
        Dim MyFont As System.Drawing.Font
        If bBold Then
            MyFont = New System.Drawing.Font(sFont, sFontSize, System.Drawing.FontStyle.Bold)
        Else
            MyFont = New System.Drawing.Font(sFont, sFontSize, System.Drawing.FontStyle.Regular)
        End If

        Dim TextSize As System.Drawing.SizeF
        Dim lineheight As Integer
        Dim aBrush As System.Drawing.Brush

        aBrush = New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        ' Font.Height, the font's line spacing, is the step added to Y when a line ends.
        lineheight = MyFont.Height
        ' The drawing position is the margin plus the cursor; the cursor itself never includes the
        ' margin.
        Canvas.DrawString(Text, MyFont, aBrush, m_LeftMargin + XPosText, m_TopMargin + YPosText)

        If bNewLine Then
            YPosText = YPosText + lineheight
            XPosText = 0
        Else
            ' The measurement wraps at a layout width of 1000, so a text wider than that advances
            ' X by at most 1000 even though DrawString drew it on one line.
            TextSize = Canvas.MeasureString(Text, MyFont, 1000)
            XPosText = XPosText + TextSize.Width
        End If
        MyFont.Dispose()
        aBrush.Dispose()
    End Sub
    ''' <summary>
    ''' Draws a straight line between two points given relative to the margins. dashStyle 2, 3 and 4
    ''' select Dash, Dot and DashDot; any other code, such as the 0 and 1 that callers pass, leaves
    ''' the pen's default solid style. width is the pen width in page units.
    ''' </summary>
    Private Sub PrintLine(ByVal col As System.Drawing.Color, ByVal dashStyle As Short, ByVal width As Short, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal graObj As System.Drawing.Graphics)
        Dim MyPen As System.Drawing.Pen
        MyPen = New System.Drawing.Pen(col, width)

        If dashStyle = 2 Then
            MyPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        ElseIf dashStyle = 3 Then
            MyPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        ElseIf dashStyle = 4 Then
            MyPen.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        End If
        ' Both end points get the same margin offset as text, so lines and labels that use the
        ' same numbers line up.
        graObj.DrawLine(MyPen, m_LeftMargin + x1, m_TopMargin + y1, m_LeftMargin + x2, m_TopMargin + y2)
        MyPen.Dispose()


    End Sub
	
    ''' <summary>
    ''' Draws the graph page in order: axes, grid, scale labels and the kPa unit, then the limit
    ''' curves for globnLaw, and last the measured curves with their legend. It sets XPosGra and
    ''' YPosGra, which every later curve method reads. One grid step of 1000/15, about 66.67 units,
    ''' stands for 10 on the Y axis and 100 kPa on the X axis.
    ''' </summary>
    Public Sub DrawPic2(ByVal graObj As System.Drawing.Graphics)

        Dim iP As Single
        Dim i As Single
        Dim sngTick_y As Single
        Dim sngTick_x As Single

        Dim sngFontSize As Single
        Dim sFont As String
        Dim iWidth As Integer

        sngFontSize = 12

        sFont = "Arial"
        iWidth = 3

        ' Axis origin. The curve methods place a point at XPosGra + 2 × kPa / 3 and YPosGra −
        ' value × 20 / 3. For example, 200 kPa lands 133.33 right of the origin, and a value of 30
        ' lands 200 above it.
        XPosGra = 150
        YPosGra = 750

        XPosText = 130
        ' Places the label 20 units above the top of the Y axis, which ends 1300/3, about 433.33,
        ' above the origin.
        YPosText = YPosGra - 1300 / 3 - 20

        'Write filters
        PrintText(sFont, sngFontSize, True, False, "%G", graObj)

        'Draw Y axis
        PrintLine(System.Drawing.Color.Black, 1, iWidth, XPosGra, YPosGra, XPosGra, YPosGra - 1300 / 3, graObj)
        'Draw X axis
        PrintLine(System.Drawing.Color.Black, 1, iWidth, XPosGra, YPosGra, XPosGra + 1300 / 3, YPosGra, graObj)

        ' The kPa unit sits just past the end of the X axis: 1330/3 is the axis length 1300/3 plus
        ' a gap of 10. Raising it by 10/3 keeps it level with the axis.
        XPosText = XPosGra + 1330 / 3
        YPosText = YPosGra - 10 / 3
        PrintText(sFont, sngFontSize, True, False, "kPa", graObj)

        'Draw Y line
        iWidth = 1
        ' Six horizontal grid lines, 1000/15 apart, reach 400 above the origin. Each runs from
        ' 25/3 left of the Y axis to 1325/3, a little past the end of the axis.
        sngTick_y = YPosGra
        For iP = 1 To 6
            sngTick_y = sngTick_y - 1000 / 15

            PrintLine(System.Drawing.Color.Black, 1, iWidth, XPosGra - 25 / 3, sngTick_y, XPosGra + 1325 / 3, sngTick_y, graObj)
        Next iP

        'Draw x-line
        sngTick_x = XPosGra
        ' Six vertical grid lines at the same spacing. Each runs from 25/3 below the X axis up to
        ' 1325/3 above it.
        For iP = 1 To 6
            sngTick_x = sngTick_x + 1000 / 15

            PrintLine(System.Drawing.Color.Black, 1, iWidth, sngTick_x, YPosGra + 25 / 3, sngTick_x, YPosGra - 1325 / 3, graObj)
        Next iP

        'Plot int Y
        sngTick_y = YPosGra
        ' Seven labels, 0 to 60, one for each grid line including the origin. The loop value is a
        ' Single handed to a String parameter, and Option Strict Off converts it to its text form.
        For i = 0 To 60 Step 10
            XPosText = XPosGra - 40
            ' The label is raised by 40/3 so it sits roughly centred on its grid line; starting 40
            ' left of the axis leaves room for two digits.
            YPosText = sngTick_y - 40 / 3

            PrintText(sFont, sngFontSize, True, False, i, graObj)

            sngTick_y = sngTick_y - 1000 / 15
        Next i

        'Plot in x
        sngTick_x = XPosGra
        ' Labels 0 to 600 in steps of 100, one under each vertical grid line, which makes each
        ' grid step 100 kPa.
        For i = 0 To 600 Step 100
            XPosText = sngTick_x - 50 / 3
            YPosText = YPosGra + 10 / 3

            ' The tick moves on before the label is printed, but XPosText already holds the
            ' current tick, so label i still sits under its own line.
            sngTick_x = sngTick_x + 1000 / 15

            PrintText(sFont, sngFontSize, True, False, i, graObj)
        Next i


        ' Chooses which limit curves to overlay. A globnLaw outside 1 to 3 draws none and goes
        ' straight on to the measured data.
        Select Case globnLaw
            Case 1 'Swedish law
                subPrnCorrSwed(graObj)
            Case 2 'European vehicle 105
                subPrnCorrVeh_Tra_EU(graObj)
            Case 3 'European vehicle + trailer 70
                subPrnCorrVeh_EU(graObj)
        End Select

        ' The measured curves and their legend are drawn last, so they paint over the grid and the
        ' limit curves.
        subPrnData(graObj)
    End Sub
	
    ''' <summary>
    ''' Prints a line feed, then a bold dashed rule with globarrstrInfoTexts(4) centred in it, then
    ''' another line feed. Each side gets 20 × ((width of iLengthOfLine underscores − title width) /
    ''' width of 40 dashes) dashes, so both sides together fill about the rule width that the title
    ''' leaves free. For example, underscores 600 wide, a title 100 wide and 40 dashes 200 wide give
    ''' a ratio of 2.5, so 50 dashes go on each side; 100 dashes, about 500 wide, plus the title
    ''' make about 600.
    ''' </summary>
    Public Sub PrintEvaluateLine(ByRef iLengthOfLine As Short, ByVal graObj As System.Drawing.Graphics)
        Dim sFontName As String
        Dim sFontSize As Single
        Dim lineleng As Single

        sFontName = "Arial"
        sFontSize = 9.75!

        '======== Line feed ========
        PrintText(sFontName, sFontSize, False, True, "", graObj)
        '======== Find the length of a character =========
        Dim MyFont As System.Drawing.Font
        MyFont = New System.Drawing.Font(sFontName, sFontSize, System.Drawing.FontStyle.Bold)
        ' The title must measure narrower than the rule. Otherwise the ratio is negative, and
        ' StrDup rejects the negative count.
        lineleng = (graObj.MeasureString(VB.StrDup(iLengthOfLine, "_"), MyFont).Width - graObj.MeasureString(globarrstrInfoTexts(4), MyFont).Width) / graObj.MeasureString(VB.StrDup(40, "-"), MyFont).Width
        '======== clear the line ========
        PrintText(sFontName, sFontSize, True, True, VB.StrDup(CInt(lineleng * 20), "-") & " " & globarrstrInfoTexts(4) & " " & VB.StrDup(CInt(lineleng * 20), "-"), graObj)
        '======== Line feed ========
        PrintText(sFontName, sFontSize, False, True, "", graObj)
    End Sub
	
    ''' <summary>
    ''' Draws the graph page onto the given graphics. DrawPic2 takes everything it plots from
    ''' globals and frmGraph.
    ''' </summary>
    Public Sub PrintFrm(ByRef PFrm As System.Windows.Forms.Form, ByVal graObj As System.Drawing.Graphics)

        Call DrawPic2(graObj)

    End Sub
	
    ''' <summary>
    ''' Draws the same centred rule as PrintEvaluateLine, but with globarrstrInfoTexts(62) as the
    ''' title and the caller's font and rule length. Page 1 places it between the header and the
    ''' graph.
    ''' </summary>
    Public Sub PrintGraphLine(ByVal sFontName As String, ByVal sFontSize As Single, ByVal iLengthOfLine As Integer, ByVal graObj As System.Drawing.Graphics)

        Dim lineleng As Single


        '======== Line feed ========
        PrintText(sFontName, sFontSize, False, True, "", graObj)
        '======== Find the length of a character =========
        Dim MyFont As System.Drawing.Font
        MyFont = New System.Drawing.Font(sFontName, sFontSize, System.Drawing.FontStyle.Bold)
        lineleng = (graObj.MeasureString(VB.StrDup(iLengthOfLine, "_"), MyFont).Width - graObj.MeasureString(globarrstrInfoTexts(62), MyFont).Width) / graObj.MeasureString(VB.StrDup(40, "-"), MyFont).Width
        '======== clear the line ========
        PrintText(sFontName, sFontSize, True, True, VB.StrDup(CInt(lineleng * 20), "-") & " " & globarrstrInfoTexts(62) & " " & VB.StrDup(CInt(lineleng * 20), "-"), graObj)
        '======== Line feed ========
        PrintText(sFontName, sFontSize, False, True, "", graObj)
    End Sub
	
    ''' <summary>
    ''' Header block shared by pages 1 and 2: the title, an underscore rule, then label/value rows
    ''' for vehicle, trailer, pre-pressure, correction and date, ending with a blank line. It first
    ''' moves the cursor to the margin corner, which is why it can be the first call on a page.
    ''' Values sit in fixed columns at X 150, 250 and 400, so a label wider than its column is
    ''' overdrawn by the value that follows.
    ''' </summary>
    Public Sub PrintHeader(ByVal sFontName As String, ByVal sFontSize As Single, ByVal iLengthOfLine As Integer, ByVal graObj As System.Drawing.Graphics)

        Dim str_Date As String
        Dim str_Today As String
        Dim sBuff As New System.Text.StringBuilder

        '======== Print the text on the screen ========
        XPosText = 0
        YPosText = 0

        ' Both title texts go on one line: the first call leaves the line open, and the second
        ' ends it.
        PrintText(sFontName, sFontSize, True, False, globarrstrInfoTexts(113), graObj)
        PrintText(sFontName, sFontSize, True, True, globarrstrInfoTexts(1), graObj)

        '======== clear the line ========
        PrintText(sFontName, sFontSize, True, True, VB.StrDup(iLengthOfLine, "_"), graObj)

        '======== Line feed ========
        PrintText(sFontName, sFontSize, True, True, "", graObj)

        '======== Print the title ========
        PrintText(sFontName, sFontSize, False, False, globarrstrInfoTexts(2) & ":", graObj)

        ' The column positions are absolute. Each PrintText has moved the cursor right, so X is
        ' set again before each value.
        XPosText = 150
        PrintText(sFontName, sFontSize, True, False, RegNoVeh & "  ", graObj)
        XPosText = 250
        PrintText(sFontName, sFontSize, False, False, UCase(globarrstrInfoTexts(108)) & "  ", graObj)
        XPosText = 400
        PrintText(sFontName, sFontSize, False, True, Trim(DescrVeh), graObj)


        PrintText(sFontName, sFontSize, False, False, globarrstrInfoTexts(3) & ":", graObj)


        XPosText = 150
        PrintText(sFontName, sFontSize, True, False, RegNoTra & "  ", graObj)
        XPosText = 250
        PrintText(sFontName, sFontSize, False, False, UCase(globarrstrInfoTexts(108)) & "  ", graObj)
        XPosText = 400
        PrintText(sFontName, sFontSize, False, True, Trim(DescrTra), graObj)

        PrintText(sFontName, sFontSize, False, True, "", graObj)

        ' One line: the upper-cased label, two spaces, then the trimmed PrePress text.
        PrintText(sFontName, sFontSize, False, True, UCase(globarrstrInfoTexts(58)) & "  " & Trim(PrePress), graObj)
        ' Corrective
        PrintText(sFontName, sFontSize, False, True, "", graObj)
        ' The label leaves the line open; the correction value then goes to the fixed column at X
        ' 150 and ends the line.
        PrintText(sFontName, sFontSize, False, False, UCase(globarrstrInfoTexts(73)) & "  ", graObj)
        XPosText = 150
        PrintText(sFontName, sFontSize, True, True, Trim(Corr), graObj)
        PrintText(sFontName, sFontSize, False, True, "", graObj)

        'Date
        str_Today = VB.Today
        str_Date = globarrstrInfoTexts(114) & "  "
        PrintText(sFontName, sFontSize, False, False, str_Date, graObj)
        XPosText = 150
        ' str_Today holds Today converted implicitly to String; a date at midnight converts to the
        ' date alone, in the current culture's short date format.
        PrintText(sFontName, sFontSize, True, True, str_Today, graObj)
        PrintText(sFontName, sFontSize, False, True, "", graObj)
      
    End Sub
	
    ''' <summary>
    ''' Entry point for the three-page report. It stores the header texts, shows the printer dialog
    ''' and, if the user confirms, shows a print preview of the same PrintDocument. The pages are
    ''' rendered inside the preview through pDocument_PrintPage. The header texts are stored first
    ''' because the page handler reads them only later, when the preview asks for pages.
    ''' </summary>
    Public Sub PrintMain_Graph(ByVal strRegNo_Veh As String, ByVal strDescr_Veh As String, ByVal strRegNo_Tra As String, ByVal strDescr_Tra As String, ByVal strCorr As String, ByVal strPrePress As String)
        '----------------------------------------------------------------
        Dim sPrintName As String
        Dim printer As New System.Windows.Forms.PrintDialog
        Dim pDocument As New System.Drawing.Printing.PrintDocument

        RegNoVeh = strRegNo_Veh
        RegNoTra = strRegNo_Tra
        DescrVeh = strDescr_Veh
        DescrTra = strDescr_Tra
        Corr = strCorr
        PrePress = strPrePress


        printer.Document = pDocument
        Dim result As System.Windows.Forms.DialogResult

        ' The dialog edits pDocument.PrinterSettings directly, because pDocument was assigned as
        ' the dialog's document.
        result = printer.ShowDialog

        ' Margins are in hundredths of an inch, so 50 is half an inch; MarginBounds in the page
        ' handler derives from these values. They are set whatever the dialog returned.
        pDocument.DefaultPageSettings.Margins.Left = 50
        pDocument.DefaultPageSettings.Margins.Top = 50

        ' Every render starts at page 1. The page handler sets PageNo back to 1 after page 3, so a
        ' second render, such as printing from the preview, also starts over.
        PageNo = 1

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' On Cancel, no handler is attached and no preview is shown; the document is disposed
        ' without printing.
        If result = System.Windows.Forms.DialogResult.OK Then
            ' The handler is attached to the PrintDocument created in this call, so calling this
            ' method again does not stack handlers on one document.
            AddHandler pDocument.PrintPage, AddressOf pDocument_PrintPage

            'Retrieve the name of the selected printer
            sPrintName = pDocument.PrinterSettings.PrinterName
            Dim MyPrintPreviewDialog As New System.Windows.Forms.PrintPreviewDialog

            MyPrintPreviewDialog.Document = pDocument
            subReadyPreview(MyPrintPreviewDialog)
            ' The preview is modal and calls the page handler to render the pages while it is
            ' open. The documents are disposed only after it closes.
            MyPrintPreviewDialog.ShowDialog()
            MyPrintPreviewDialog.Dispose()


        End If

        printer.Dispose()
        pDocument.Dispose()
    End Sub

    ''' <summary>
    ''' Readies a preview for Mono. Mono's printer dialog, confirmed with its OK button, leaves on
    ''' the document a controller that prints for real, and Mono's preview kept it, so it printed at
    ''' once and drew nothing; with a plain controller the preview puts its own in. Mono's preview
    ''' also prints nothing from its Print button (the first of its tool bar), so
    ''' subPreviewToolBar_ButtonClick prints there. .NET's preview has no ToolBar.
    ''' </summary>
    Private Sub subReadyPreview(ByVal MyPrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog)
        MyPrintPreviewDialog.Document.PrintController = New System.Drawing.Printing.StandardPrintController
        For Each ctlBar As System.Windows.Forms.Control In MyPrintPreviewDialog.Controls
            If TypeOf ctlBar Is System.Windows.Forms.ToolBar Then AddHandler CType(ctlBar, System.Windows.Forms.ToolBar).ButtonClick, AddressOf subPreviewToolBar_ButtonClick
        Next
    End Sub

    ''' <summary>
    ''' The preview's Print button sends the pages to the printer. The preview leaves its own
    ''' controller on the document, so a plain one is put in first.
    ''' </summary>
    Private Sub subPreviewToolBar_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)
        Dim bar As System.Windows.Forms.ToolBar = sender
        ' Only the first button prints; this handler ignores any other button.
        If bar.Buttons.IndexOf(e.Button) <> 0 Then Exit Sub
        ' The toolbar's form is the preview dialog, so its Document is the one being previewed.
        ' PageNo is back at 1 after a full three-page render, or still 4 for the specification
        ' sheet, so Print renders the same pages again.
        Dim pDocument As System.Drawing.Printing.PrintDocument = CType(bar.FindForm(), System.Windows.Forms.PrintPreviewDialog).Document
        pDocument.PrintController = New System.Drawing.Printing.StandardPrintController
        ' Print runs on this thread and calls pDocument_PrintPage for each page before it returns.
        pDocument.Print()
    End Sub

    ''' <summary>
    ''' Called once for each page, by the preview and by Print. It chooses the page from PageNo,
    ''' renders it, sets HasMorePages and moves PageNo on, so the full report runs 1, 2, 3 and then
    ''' back to 1. While a page renders, it shows the printing status form and a wait cursor.
    ''' </summary>
    Private Sub pDocument_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        ' MarginBounds follows the document margins, which the callers set to 50. They are copied
        ' here so that every drawing call can add them.
        m_TopMargin = ev.MarginBounds.Top
        m_LeftMargin = ev.MarginBounds.Left
        ' Mono's printer graphics puts text at positions read as points but lines in 1/100 inch, so
        ' the text ran off the page. There the page is drawn in points scaled to 1/100 inch; the
        ' text then prints 0.72 as large as in the preview.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not CType(sender, System.Drawing.Printing.PrintDocument).PrintController.IsPreview Then
            ev.Graphics.PageUnit = System.Drawing.GraphicsUnit.Point
            ev.Graphics.Transform = New System.Drawing.Drawing2D.Matrix(0.72, 0, 0, 0.72, 0, 0)
        End If

        Dim iLengthOfLine As Integer
        Dim sFontName As String
        Dim sFontSize As Single

        sFontName = "Arial"
        sFontSize = 9.75!

        ' The header's underscore rule is 90 characters long, and the centred section rules
        ' measure against the same count.
        iLengthOfLine = 90


        ' The status form's title is set and the form shown on every page; the form is hidden
        ' again at the end of this handler, so it stays up only while a page renders.
        printing.DefInstance.Text = globarrstrInfoTexts(61)
        printing.DefInstance.Show()

        ' Paints the status form before page rendering occupies the UI thread. DoEvents here let
        ' the preview start the document again inside this page, which crashed under Mono.
        printing.DefInstance.Refresh()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Select Case PageNo
            ' Page 1: the header, a rule titled by globarrstrInfoTexts(62), the graph, and the
            ' page number. HasMorePages True asks for page 2.
            Case 1
                PrintHeader(sFontName, sFontSize, iLengthOfLine, ev.Graphics)
                PrintGraphLine(sFontName, sFontSize, iLengthOfLine, ev.Graphics)
                PrintFrm(frmGraph.DefInstance, ev.Graphics)
                subPrintPageno(1, ev.Graphics)
                ev.HasMorePages = True
                PageNo = 2

            ' Page 2: the header, a rule, the per-axle brake pressures with their totals, then the
            ' retardation tables under the evaluation rule, and the page number.
            Case 2
                PrintHeader(sFontName, sFontSize, iLengthOfLine, ev.Graphics)
                PrintBrakePreLine(sFontName, sFontSize, iLengthOfLine, ev.Graphics)
                subPrintBrkPreBody(ev.Graphics)
                PrintEvaluateLine(iLengthOfLine, ev.Graphics)
                subPrintEvalBody(iLengthOfLine, ev.Graphics)
                subPrintPageno(2, ev.Graphics)
                ev.HasMorePages = True
                PageNo = 3

            ' Last page of the report: the specification sheet for the global registration
            ' numbers. Setting PageNo back to 1 lets the next render start from the graph page.
            Case 3
                subPrintMM(globstrRegNo, globstrRegNo_Tra, ev.Graphics)
                subPrintPageno(3, ev.Graphics)
                ev.HasMorePages = False
                PageNo = 1

            ' Nothing here sets HasMorePages, which stays False, so the render ends after this one
            ' page; PageNo stays 4 for the next render.
            Case 4
                ' The specification sheet alone, for subPrintMain_Spec.
                subPrintMM(RegNoVeh, RegNoTra, ev.Graphics)

        End Select

        ' After every page, page 4 included, the cursor is restored and the status form hidden.
        Cursor.Current = System.Windows.Forms.Cursors.Default
        printing.DefInstance.Hide()

    End Sub
	
	
	
    ''' <summary>
    ''' Centred section rule for the specification sheet. Its title is globarrstrInfoTexts(4), a
    ''' comma and the upper-cased globarrstrInfoTexts(38); the whole title, comma included, is
    ''' measured, so the dashes still fill the rule width. Unlike PrintEvaluateLine, it uses the
    ''' caller's font.
    ''' </summary>
    Public Sub subPrintEvaluateLine(ByVal fontName As String, ByVal fontSize As Single, ByRef iLengthOfLine As Short, ByVal graObj As System.Drawing.Graphics)
        Dim lineleng As Single
        Dim MyFont As System.Drawing.Font

        '======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)

        '======== Find the length of a character =========
        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)
        lineleng = (graObj.MeasureString(VB.StrDup(iLengthOfLine, "_"), MyFont).Width - graObj.MeasureString(globarrstrInfoTexts(4) & ", " & UCase(globarrstrInfoTexts(38)), MyFont).Width) / graObj.MeasureString(VB.StrDup(40, "-"), MyFont).Width

        '======== clear the line ========
        PrintText(fontName, fontSize, True, True, VB.StrDup(CInt(lineleng * 20), "-") & " " & globarrstrInfoTexts(4) & ", " & UCase(globarrstrInfoTexts(38)) & " " & VB.StrDup(CInt(lineleng * 20), "-"), graObj)

        '======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)
    End Sub
	
	''' <summary>
	''' Title lines of the specification sheet: three title texts on one bold line, then an
	''' underscore rule of iLengthOfLine characters and a blank line. It does not move the cursor
	''' first; subPrintMM sets the cursor to the top left before calling it.
	''' </summary>
	Private Sub subPrintHeader_Spec(ByVal sFontName As String, ByVal sFontSize As Single, ByVal iLengthOfLine As Short, ByVal graObj As System.Drawing.Graphics)
		
		'======== Print the text on the screen ========
		'~~~~~~ Header
		
        PrintText(sFontName, sFontSize, True, False, globarrstrInfoTexts(113), graObj)
        PrintText(sFontName, sFontSize, True, False, globarrstrInfoTexts(1) & ",  ", graObj)
		PrintText(sFontName, sFontSize, True, True, globarrstrInfoTexts(134), graObj)
		'======== clear the line ========
		PrintText(sFontName, sFontSize, True, True, VB.StrDup(iLengthOfLine, "_"), graObj)
		PrintText(sFontName, sFontSize, True, True, "", graObj)
	End Sub
	
    ''' <summary>
    ''' Heading of the trailer retardation table. The trailer title takes its own line; then five
    ''' column headings are right-aligned to the edges 130, 260, 390, 520 and 650 (650 split in
    ''' fifths); then the pre-pressure label takes a line of its own.
    ''' </summary>
    Public Sub subPrintHeadTra(ByVal fontName As String, ByVal fontSize As Single, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Single
        Dim MyFont As System.Drawing.Font

        ' To right-align, X is set to the column edge minus the text's measured width, so the text
        ' ends at the edge. For example, a heading 40 wide in column 2 starts at 260 − 40 = 220.
        usewidth = 650
        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)

        '======== Line feed ========
        PrintText(fontName, fontSize, False, False, "", graObj)

        '======== write nr =========
        PrintText(fontName, fontSize, False, True, Trim(globarrstrInfoTexts(3)), graObj)

        '======== write 0 =========
        XPosText = usewidth / 5 * 1 - (graObj.MeasureString(globarrstrInfoTexts(59), MyFont).Width)
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(59), graObj)

        '======== write 5 =========
        XPosText = usewidth / 5 * 2 - (graObj.MeasureString(globarrstrInfoTexts(42) & " :", MyFont).Width)
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(42) & " :", graObj)

        '======== write 10 =========
        XPosText = usewidth / 5 * 3 - (graObj.MeasureString(globarrstrInfoTexts(43) & " :", MyFont).Width)
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(43) & " :", graObj)

        '======== write 20 =========
        XPosText = usewidth / 5 * 4 - (graObj.MeasureString(globarrstrInfoTexts(44) & " :", MyFont).Width)
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(44) & " :", graObj)

        '======== write max =========
        XPosText = usewidth / 5 * 5 - (graObj.MeasureString(globarrstrInfoTexts(45) & " :", MyFont).Width)
        PrintText(fontName, fontSize, False, True, globarrstrInfoTexts(45) & " :", graObj)
        PrintText(fontName, fontSize, False, True, Trim(globarrstrInfoTexts(58)), graObj)
    End Sub
	
    ''' <summary>
    ''' Vehicle counterpart of subPrintHeadTra. It is preceded by a line with the upper-cased
    ''' globarrstrInfoTexts(63) and globn_Select_AdjPress in bold, and by a blank line; the columns
    ''' use the same fifths of 650.
    ''' </summary>
    Public Sub subPrintHeadVeh(ByVal fontName As String, ByVal fontSize As Single, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Object
        Dim MyFont As System.Drawing.Font

        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)
	    
		'======== Line feed ========
        PrintText(fontName, fontSize, False, False, UCase(Trim(globarrstrInfoTexts(63))) & ":", graObj)
		
        ' globn_Select_AdjPress is converted with CStr and printed bold; this call ends the line.
        PrintText(fontName, fontSize, True, True, CStr(globn_Select_AdjPress), graObj)
		'======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)
		
		'======== Write nr =========
        PrintText(fontName, fontSize, False, True, Trim(globarrstrInfoTexts(2)), graObj)
		
		' usewidth is an Object here, so the divisions below are late bound; 650 / 5 still gives
		' 130.
		usewidth = 650
		
		'======== Write 0 =========
		XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(globarrstrInfoTexts(59), MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(59), graObj)
		
		'======== Write 5 =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString(globarrstrInfoTexts(42) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(42) & " :", graObj)
		
		'======== Write 10=========
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(globarrstrInfoTexts(43) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(43) & " :", graObj)
		
		'======== Write 20=========
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString(globarrstrInfoTexts(44) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(44) & " :", graObj)
		
		'======== Write max=========
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString(globarrstrInfoTexts(45) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, True, globarrstrInfoTexts(45) & " :", graObj)
		
        PrintText(fontName, fontSize, False, True, Trim(globarrstrInfoTexts(58)), graObj)
	End Sub
	
    ''' <summary>
    ''' Prints the specification sheet alone, through the same printer dialog and preview as
    ''' PrintMain_Graph. The sheet reads frmRegDescr, so what was typed on frmBrakeSpec is copied
    ''' there first.
    ''' </summary>
    Public Sub subPrintMain_Spec(ByVal strRegNo_Veh As String, ByVal strRegNo_Tra As String)
        Dim printer As New System.Windows.Forms.PrintDialog
        Dim pDocument As New System.Drawing.Printing.PrintDocument

        RegNoVeh = strRegNo_Veh
        RegNoTra = strRegNo_Tra
        ' The copy happens before the dialog is shown, so frmRegDescr keeps the typed values even
        ' if printing is cancelled.
        frmRegDescr.DefInstance.tbCustomer.Text = frmBrakeSpec.DefInstance.tbCustomer.Text
        frmRegDescr.DefInstance.tbIssuer.Text = frmBrakeSpec.DefInstance.tbIssuer.Text
        frmRegDescr.DefInstance.tbDate.Text = frmBrakeSpec.DefInstance.tbDate.Text
        frmRegDescr.DefInstance.tbRegNo.Text = frmBrakeSpec.DefInstance.tbRegNo.Text
        frmRegDescr.DefInstance.tbChassino.Text = frmBrakeSpec.DefInstance.tbChassino.Text
        frmRegDescr.DefInstance.tbRegNoTra.Text = frmBrakeSpec.DefInstance.tbRegNoTra.Text
        frmRegDescr.DefInstance.tbChassinoTra.Text = frmBrakeSpec.DefInstance.tbChassinoTra.Text
        frmRegDescr.DefInstance.chkLKV.CheckState = frmBrakeSpec.DefInstance.chkLKV.CheckState
        frmRegDescr.DefInstance.chkRvent.CheckState = frmBrakeSpec.DefInstance.chkRvent.CheckState
        frmRegDescr.DefInstance.chkPilot.CheckState = frmBrakeSpec.DefInstance.chkPilot.CheckState
        frmRegDescr.DefInstance.chkLKVTra.CheckState = frmBrakeSpec.DefInstance.chkLKVTra.CheckState

        printer.Document = pDocument
        ' Unlike PrintMain_Graph, this method sets the margins and the page only after OK.
        If printer.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            pDocument.DefaultPageSettings.Margins.Left = 50
            pDocument.DefaultPageSettings.Margins.Top = 50
            ' Page 4 of pDocument_PrintPage is the sheet alone; it stays 4, so a print from the
            ' preview renders the sheet again.
            PageNo = 4
            AddHandler pDocument.PrintPage, AddressOf pDocument_PrintPage
            Dim MyPrintPreviewDialog As New System.Windows.Forms.PrintPreviewDialog

            MyPrintPreviewDialog.Document = pDocument
            subReadyPreview(MyPrintPreviewDialog)
            MyPrintPreviewDialog.ShowDialog()
            MyPrintPreviewDialog.Dispose()
        End If
        printer.Dispose()
        pDocument.Dispose()
    End Sub
	''' <summary>
	''' Prints the specification sheet on one page. It sets the cursor to the top left, then prints
	''' in order the title, the customer/issuer/date block, the vehicle rule and axle table, the
	''' trailer rule and axle table, and the evaluation rule and retardation tables. Each part
	''' continues where the previous part left the cursor.
	''' </summary>
	Public Sub subPrintMM(ByVal strRegNo_Veh As String, ByVal strRegNo_Tra As String, ByVal graObj As System.Drawing.Graphics)
		'----------------------------------------------------------------
		Dim iLengthOfLine As Short
		Dim sFontName As String
		Dim sFontSize As Single
		
		
		sFontName = "Arial"
		sFontSize = 9.75!
		
		' 90 characters is the rule length that every centred section rule on this sheet measures
		' against.
		iLengthOfLine = 90
		XPosText = 0
		YPosText = 0
		
		subPrintHeader_Spec(sFontName, sFontSize, iLengthOfLine, graObj)
		subPrintBody_Spec(sFontName, sFontSize, iLengthOfLine, graObj)
		
		subPrintVehicleLine(sFontName, sFontSize, iLengthOfLine, graObj)
		subPrintBody_Veh(sFontName, sFontSize, iLengthOfLine, graObj)
		
		subPrintTrailerLine(sFontName, sFontSize, iLengthOfLine, graObj)
		subPrintBody_Tra(sFontName, sFontSize, iLengthOfLine, graObj)
		
		subPrintEvaluateLine(sFontName, sFontSize, iLengthOfLine, graObj)
		subPrintBody_Eval(sFontName, sFontSize, iLengthOfLine, graObj)
	End Sub
	
	''' <summary>
	''' Prints the page number at a fixed place, 675 right of and 900 below the margin corner,
	''' wherever the body text ended. It leaves the cursor just after the number.
	''' </summary>
	Public Sub subPrintPageno(ByVal pageNo As Short, ByVal graObj As System.Drawing.Graphics)
        XPosText = 675
        YPosText = 900

        PrintText("Arial", 9.75!, True, False, CStr(pageNo), graObj)
	End Sub
	
    ''' <summary>
    ''' Prints one row for the vehicle's chosen pre-pressure. globnPrePress selects one of the
    ''' arrays arrgRet_5 to arrgRet_60, and elements 1 to 4 of that array go to subPrintRetard_Eval
    ''' as the four value columns, with the pre-pressure itself as the row label. Zero prints no
    ''' row; any value other than 5, 10, 20, 30, 40, 50 or 60 shows message 189 instead. A line feed
    ''' follows in every case.
    ''' </summary>
    Public Sub subPrintPrePress(ByVal fontName As String, ByVal fontSize As Single, ByVal graObj As System.Drawing.Graphics)
        Dim nPrePress As Short
        Dim gpress_30 As Object
        Dim gpress_40 As Object
        Dim gpress_50 As Object
        Dim gpress_60 As Object

        nPrePress = globnPrePress

        '======== Write retardation ========
        If globnPrePress > 0 Then
            ' Elements 1 to 4 are the same indices that subPrintEvalBody prints as the 100, 200,
            ' 300 and 450 kPa rows.
            Select Case globnPrePress
                Case 5
                    gpress_30 = arrgRet_5(1)
                    gpress_40 = arrgRet_5(2)
                    gpress_50 = arrgRet_5(3)
                    gpress_60 = arrgRet_5(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 10 'kPa
                    gpress_30 = arrgRet_10(1)
                    gpress_40 = arrgRet_10(2)
                    gpress_50 = arrgRet_10(3)
                    gpress_60 = arrgRet_10(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 20 'kPa
                    gpress_30 = arrgRet_20(1)
                    gpress_40 = arrgRet_20(2)
                    gpress_50 = arrgRet_20(3)
                    gpress_60 = arrgRet_20(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 30 'kPa
                    gpress_30 = arrgRet_30(1)
                    gpress_40 = arrgRet_30(2)
                    gpress_50 = arrgRet_30(3)
                    gpress_60 = arrgRet_30(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 40
                    gpress_30 = arrgRet_40(1)
                    gpress_40 = arrgRet_40(2)
                    gpress_50 = arrgRet_40(3)
                    gpress_60 = arrgRet_40(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 50
                    gpress_30 = arrgRet_50(1)
                    gpress_40 = arrgRet_50(2)
                    gpress_50 = arrgRet_50(3)
                    gpress_60 = arrgRet_50(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 60
                    gpress_30 = arrgRet_60(1)
                    gpress_40 = arrgRet_60(2)
                    gpress_50 = arrgRet_60(3)
                    gpress_60 = arrgRet_60(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case Else
                    ' The cursor goes back to the default before the message box, so no wait
                    ' cursor shows while the box waits for the user.
                    Cursor.Current = System.Windows.Forms.Cursors.Default
                    Msg = globarrstrInfoTexts(189)
                    System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand)
            End Select
        End If

        PrintText(fontName, fontSize, False, True, "", graObj)
        
    End Sub
	
    ''' <summary>
    ''' Heading for the first vehicle table in subPrintEvalBody. The pre-pressure label goes at X
    ''' 30, then 0, 5, 10 and 20 are right-aligned to columns 2 to 5 and end the line. The row-label
    ''' heading globarrstrInfoTexts(59) follows on its own line, right-aligned to column 1.
    ''' </summary>
    Public Sub subPrintPrePressLine(ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim MyFont As System.Drawing.Font

        MyFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)

        usewidth = 650
        '======== Write pre-press (kPa) =========
        XPosText = 30
        PrintText("Arial", 9.75!, False, False, globarrstrInfoTexts(58), graObj)

        '======== Write CAV =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString("0", MyFont).Width
        PrintText("Arial", 9.75!, True, False, "0", graObj)

        '======== Write press =========
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString("5", MyFont).Width
        PrintText("Arial", 9.75!, True, False, "5", graObj)
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString("10", MyFont).Width
        PrintText("Arial", 9.75!, True, False, "10", graObj)
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString("20", MyFont).Width
        PrintText("Arial", 9.75!, True, True, "20", graObj)

        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(globarrstrInfoTexts(59), MyFont).Width
        PrintText("Arial", 9.75!, False, True, globarrstrInfoTexts(59), graObj)
        
    End Sub
	
    ''' <summary>
    ''' The same heading with 30, 40, 50 and 60, for the second vehicle table, which
    ''' subPrintRetard_2 fills.
    ''' </summary>
    Public Sub subPrintPrePressLine2(ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim MyFont As System.Drawing.Font

        MyFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)

        usewidth = 650
        '======== Write pre-press (kPa) =========
        XPosText = 30
        PrintText("Arial", 9.75!, False, False, globarrstrInfoTexts(58), graObj)

        '======== Write CAV =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString("30", MyFont).Width
        PrintText("Arial", 9.75!, True, False, "30", graObj)

        '======== Write press =========
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString("40", MyFont).Width
        PrintText("Arial", 9.75!, True, False, "40", graObj)
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString("50", MyFont).Width
        PrintText("Arial", 9.75!, True, False, "50", graObj)
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString("60", MyFont).Width
        PrintText("Arial", 9.75!, True, True, "60", graObj)

        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(globarrstrInfoTexts(59), MyFont).Width
        PrintText("Arial", 9.75!, False, True, globarrstrInfoTexts(59), graObj)
        
    End Sub
	
    ''' <summary>
    ''' Heading for the trailer table, with only two value columns: 0 and the trailer pre-pressure
    ''' passed in. Inside this method the parameter hides the global of the same name.
    ''' </summary>
    Public Sub subPrintPrePressLineTra(ByVal globnPrePressTra As Short, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim MyFont As System.Drawing.Font
        Dim myprePressTra As String

        usewidth = 650

        MyFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)

        '======== Write pre-press (kPa) =========
        XPosText = 30
        PrintText("Arial", 9.75!, False, False, globarrstrInfoTexts(58), graObj)

        '======== Write CAV =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString("0", MyFont).Width
        PrintText("Arial", 9.75!, True, False, "0", graObj)

        '======== Write press =========
        myprePressTra = Str(globnPrePressTra)
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(myprePressTra, MyFont).Width
        PrintText("Arial", 9.75!, True, True, myprePressTra, graObj)

        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(globarrstrInfoTexts(59), MyFont).Width
        PrintText("Arial", 9.75!, False, True, globarrstrInfoTexts(59), graObj)
        
    End Sub
	
    ''' <summary>
    ''' Trailer version of subPrintPrePress. globnPrePressTra selects one of the arrgRet_*_Tra
    ''' arrays, and the same four elements go to subPrintRetard_Eval. Zero prints no row, an
    ''' unlisted value shows message 189, and the closing line feed always runs.
    ''' </summary>
    Public Sub subPrintPrePressTra(ByVal fontName As String, ByVal fontSize As Single, ByVal graObj As System.Drawing.Graphics)
        Dim nPrePress As Short
        Dim gpress_30 As Single
        Dim gpress_40 As Single
        Dim gpress_50 As Single
        Dim gpress_60 As Single

        nPrePress = globnPrePressTra

        '======== Write retardation ========
        If globnPrePressTra > 0 Then
            Select Case globnPrePressTra
                Case 5
                    gpress_30 = arrgRet_5_Tra(1)
                    gpress_40 = arrgRet_5_Tra(2)
                    gpress_50 = arrgRet_5_Tra(3)
                    gpress_60 = arrgRet_5_Tra(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 10
                    gpress_30 = arrgRet_10_Tra(1)
                    gpress_40 = arrgRet_10_Tra(2)
                    gpress_50 = arrgRet_10_Tra(3)
                    gpress_60 = arrgRet_10_Tra(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 20
                    gpress_30 = arrgRet_20_Tra(1)
                    gpress_40 = arrgRet_20_Tra(2)
                    gpress_50 = arrgRet_20_Tra(3)
                    gpress_60 = arrgRet_20_Tra(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 30
                    gpress_30 = arrgRet_30_Tra(1)
                    gpress_40 = arrgRet_30_Tra(2)
                    gpress_50 = arrgRet_30_Tra(3)
                    gpress_60 = arrgRet_30_Tra(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 40
                    gpress_30 = arrgRet_40_Tra(1)
                    gpress_40 = arrgRet_40_Tra(2)
                    gpress_50 = arrgRet_40_Tra(3)
                    gpress_60 = arrgRet_40_Tra(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 50
                    gpress_30 = arrgRet_50_Tra(1)
                    gpress_40 = arrgRet_50_Tra(2)
                    gpress_50 = arrgRet_50_Tra(3)
                    gpress_60 = arrgRet_50_Tra(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case 60
                    gpress_30 = arrgRet_60_Tra(1)
                    gpress_40 = arrgRet_60_Tra(2)
                    gpress_50 = arrgRet_60_Tra(3)
                    gpress_60 = arrgRet_60_Tra(4)
                    subPrintRetard_Eval(fontName, fontSize, nPrePress, gpress_30, gpress_40, gpress_50, gpress_60, graObj)
                Case Else
                    Cursor.Current = System.Windows.Forms.Cursors.Default
                    Msg = globarrstrInfoTexts(189)
                    System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand)
            End Select
        End If

        PrintText(fontName, fontSize, False, True, "", graObj)
    End Sub
	
    ''' <summary>
    ''' One row of the first vehicle table. nNo 1 to 4 selects the row label 100, 200, 300 or 450
    ''' kPa and the matching arrgSumRet_ value, which goes in column 2 under the heading 0. press_5,
    ''' press_10 and press_20 then fill columns 3 to 5. Values are shown with two decimals, so 4.567
    ''' prints as 4.57 and 0.5 as 0.50.
    ''' </summary>
    Public Sub subPrintRetard_1(ByRef nNo As Short, ByVal press_5 As Single, ByVal press_10 As Single, ByVal press_20 As Single, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim printtext_100 As String
        Dim gsumprintret_100 As Single
        Dim MyFont As System.Drawing.Font
        Dim myret_100 As String
        Dim myret_5 As String
        Dim myret_10 As String
        Dim myret_20 As String

        If nNo = 1 Then
            gsumprintret_100 = arrgSumRet_100
            printtext_100 = "100 kPa"
        ElseIf nNo = 2 Then
            gsumprintret_100 = arrgSumRet_200
            printtext_100 = "200 kPa"
        ElseIf nNo = 3 Then
            gsumprintret_100 = arrgSumRet_300
            printtext_100 = "300 kPa"
        ElseIf nNo = 4 Then
            gsumprintret_100 = arrgSumRet_450
            printtext_100 = "450 kPa"
        End If

        usewidth = 650
        MyFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)

        myret_100 = Format(gsumprintret_100, "#0.00")

        myret_5 = Format(press_5, "#0.00")
        myret_10 = Format(press_10, "#0.00")
        myret_20 = Format(press_20, "#0.00")

        '======== Write retardation X.XX m/s_ =========
        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(printtext_100, MyFont).Width
        PrintText("Arial", 9.75!, False, False, printtext_100, graObj)

        '======== Write total retardation by extrapolation to 0 =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString(myret_100, MyFont).Width
        PrintText("Arial", 9.75!, True, False, myret_100, graObj)

        '======== Write retardation to CAV 5 PSI =========
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(myret_5, MyFont).Width
        PrintText("Arial", 9.75!, True, False, myret_5, graObj)
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString(myret_10, MyFont).Width
        PrintText("Arial", 9.75!, True, False, myret_10, graObj)
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString(myret_20, MyFont).Width
        PrintText("Arial", 9.75!, True, True, myret_20, graObj)
    End Sub
	
    ''' <summary>
    ''' One row of the second vehicle table. nNo gives the kPa row label as in subPrintRetard_1, and
    ''' press_30 to press_60 fill columns 2 to 5 under the headings 30, 40, 50 and 60.
    ''' </summary>
    Public Sub subPrintRetard_2(ByVal nNo As Short, ByVal press_30 As Single, ByVal press_40 As Single, ByVal press_50 As Single, ByVal press_60 As Single, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Object
        Dim printtext_100 As String
        Dim MyFont As System.Drawing.Font
        Dim myret_100 As String
        Dim myret_5 As String
        Dim myret_10 As String
        Dim myret_20 As String



        '======== Write retardation X.XX m/s_ =========
        myret_5 = Format(press_30, "#0.00")
        myret_10 = Format(press_40, "#0.00")
        myret_20 = Format(press_50, "#0.00")
        myret_100 = Format(press_60, "#0.00")

        If nNo = 1 Then
            printtext_100 = "100 kPa"
        ElseIf nNo = 2 Then
            printtext_100 = "200 kPa"
        ElseIf nNo = 3 Then
            printtext_100 = "300 kPa"
        ElseIf nNo = 4 Then
            printtext_100 = "450 kPa"
        End If

        usewidth = 650
        MyFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)

        '======== Write retardation X.XX m/s_ =========
        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(printtext_100, MyFont).Width
        PrintText("Arial", 9.75!, False, False, printtext_100, graObj)

        '======== Write total retardation by extrapolation to 0 =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString(myret_5, MyFont).Width
        PrintText("Arial", 9.75!, True, False, myret_5, graObj)

        '======== Write retardation to CAV 5 PSI =========
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(myret_10, MyFont).Width
        PrintText("Arial", 9.75!, True, False, myret_10, graObj)
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString(myret_20, MyFont).Width
        PrintText("Arial", 9.75!, True, False, myret_20, graObj)
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString(myret_100, MyFont).Width
        PrintText("Arial", 9.75!, True, True, myret_100, graObj)
        
    End Sub
	
    ''' <summary>
    ''' One row of the trailer table. nNo selects the kPa label and the matching arrgSumRet_*_Tra
    ''' value. If the trailer pre-pressure is above zero, the row has the sum in column 2 and
    ''' gpress_x in column 3 and ends there. If it is zero, only the sum is printed, in the same
    ''' column 2 position, because X is set before the test.
    ''' </summary>
    Public Sub subPrintRetard_3(ByVal nNo As Short, ByVal gpress_x As Single, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim printtext_100 As String
        Dim gsumprintret_100 As Object
        Dim MyFont As System.Drawing.Font
        Dim myret_100 As String
        Dim myret_x As String


        If nNo = 1 Then
            gsumprintret_100 = arrgSumRet_100_Tra
            printtext_100 = "100 kPa"
        ElseIf nNo = 2 Then
            gsumprintret_100 = arrgSumRet_200_Tra
            printtext_100 = "200 kPa"
        ElseIf nNo = 3 Then
            gsumprintret_100 = arrgSumRet_300_Tra
            printtext_100 = "300 kPa"
        ElseIf nNo = 4 Then
            gsumprintret_100 = arrgSumRet_450_Tra
            printtext_100 = "450 kPa"
        End If

        usewidth = 650
        MyFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)

        myret_100 = Format(gsumprintret_100, "#0.00")

        '======== Write retardation X.XX m/s_ =========
        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(printtext_100, MyFont).Width
        printtext("Arial", 9.75!, False, False, printtext_100, graObj)

        '======== Write total retardation by extrapolation to 0 =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString(myret_100, MyFont).Width

        If globnPrePressTra > 0 Then
            PrintText("Arial", 9.75!, True, False, myret_100, graObj)

            '======== Write retardation to CAV X psi =========
            myret_x = Format(gpress_x, "#0.00")
            XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(myret_x, MyFont).Width
            PrintText("Arial", 9.75!, True, True, myret_x, graObj)

        Else
            '======== Write retardation to CAV X psi =========
            PrintText("Arial", 9.75!, True, True, myret_100, graObj)
        End If
    End Sub
	
    ''' <summary>
    ''' General five-column row. The pre-pressure number, passed through Str and so with a leading
    ''' space, is right-aligned to column 1; the four values follow with two decimals in columns 2
    ''' to 5, in parameter order, all in bold. subPrintPrePress and subPrintPrePressTra each feed it
    ''' one array row.
    ''' </summary>
    Public Sub subPrintRetard_Eval(ByVal fontName As String, ByVal fontSize As Single, ByVal nPrePress As Short, ByVal gSumRet_100_x As Single, ByVal gSumRet_200_x As Single, ByVal gSumRet_300_x As Single, ByVal gSumRet_450_x As Single, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim myNo As String
        Dim myformat As String
        Dim MyFont As System.Drawing.Font
        Dim myret_100 As Object
        Dim myret_25 As Object
        Dim myret_50 As Object
        Dim myret_100_note As String

        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)

        usewidth = 650
        myNo = Str(nPrePress)
        myformat = "#0.00"

        myret_100 = Format(gSumRet_100_x, myformat)
        myret_25 = Format(gSumRet_200_x, myformat)
        myret_50 = Format(gSumRet_300_x, myformat)
        myret_100_note = Format(gSumRet_450_x, myformat)

        '======== Write retardation X.XX m/s_ =========
        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(myNo, MyFont).Width
        PrintText(fontName, fontSize, True, False, myNo, graObj)

        '======== Write total retardation by extrapolation to 0 =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString(CStr(myret_100), MyFont).Width
        PrintText(fontName, fontSize, True, False, myret_100, graObj)

        '======== Write retardation to CAV 5 PSI =========
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(CStr(myret_25), MyFont).Width
        PrintText(fontName, fontSize, True, False, myret_25, graObj)
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString(CStr(myret_50), MyFont).Width
        PrintText(fontName, fontSize, True, False, myret_50, graObj)
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString(myret_100_note, MyFont).Width
        PrintText(fontName, fontSize, True, True, myret_100_note, graObj)
    End Sub
	
    ''' <summary>
    ''' Same row layout, but the values come from the global vehicle sums, arrgSumRet_100 to
    ''' arrgSumRet_450, in that order from left to right.
    ''' </summary>
    Public Sub subPrintRetard_Eval_0(ByVal fontName As String, ByVal fontSize As Single, ByVal nPrePress As Short, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim myNo As String
        Dim myformat As String
        Dim MyFont As System.Drawing.Font
        Dim myret_100 As String
        Dim myret_25 As String
        Dim myret_50 As String
        Dim myret_100_note As String


        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)

        usewidth = 650
        myNo = Str(nPrePress)
        myformat = "#0.00"

        myret_100 = Format(arrgSumRet_100, myformat)
        myret_25 = Format(arrgSumRet_200, myformat)
        myret_50 = Format(arrgSumRet_300, myformat)
        myret_100_note = Format(arrgSumRet_450, myformat)

        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(myNo, MyFont).Width
        PrintText(fontName, fontSize, True, False, myNo, graObj)

        '======== Write total retardation by extrapolation to 0 =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString(myret_100, MyFont).Width
        PrintText(fontName, fontSize, True, False, myret_100, graObj)

        '======== Write retardation to CAV 5 PSI =========
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(myret_25, MyFont).Width
        PrintText(fontName, fontSize, True, False, myret_25, graObj)
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString(myret_50, MyFont).Width
        PrintText(fontName, fontSize, True, False, myret_50, graObj)
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString(myret_100_note, MyFont).Width
        PrintText(fontName, fontSize, True, True, myret_100_note, graObj)
    End Sub
	
    ''' <summary>
    ''' Trailer sums in the same layout. Columns 2 to 5 get arrgSumRet_100_Tra, _200_Tra, _300_Tra
    ''' and _450_Tra in that order, whatever the local variable names suggest.
    ''' </summary>
    Public Sub subPrintRetard_Eval_0_Tra(ByVal fontName As String, ByVal fontSize As Single, ByVal nPrePress As Short, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim myNo As String
        Dim myformat As String
        Dim MyFont As System.Drawing.Font
        Dim myret_100 As Object
        Dim myret_25 As Object
        Dim myret_50 As Object
        Dim myret_100_note As String

        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)

        usewidth = 650
        myNo = Str(nPrePress)
        myformat = "#0.00"

        myret_25 = Format(arrgSumRet_100_Tra, myformat)
        myret_50 = Format(arrgSumRet_200_Tra, myformat)
        myret_100 = Format(arrgSumRet_300_Tra, myformat)
        myret_100_note = Format(arrgSumRet_450_Tra, myformat)

        '======== Write retardation X.XX m/s_ =========
        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(myNo, MyFont).Width
        PrintText(fontName, fontSize, True, False, myNo, graObj)

        '======== Write total retardation by extrapolation to 0 =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString(CStr(myret_25), MyFont).Width
        PrintText(fontName, fontSize, True, False, myret_25, graObj)

        '======== Write retardation to CAV 5 PSI =========
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(CStr(myret_50), MyFont).Width
        PrintText(fontName, fontSize, True, False, myret_50, graObj)
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString(CStr(myret_100), MyFont).Width
        PrintText(fontName, fontSize, True, False, myret_100, graObj)
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString(myret_100_note, MyFont).Width
        PrintText(fontName, fontSize, True, True, myret_100_note, graObj)
    End Sub
    ''' <summary>
    ''' Totals row under a pressure table. globarrstrInfoTexts(233) goes at X 50, then the four sums
    ''' are right-aligned to columns 2 to 5 of the 650 width; the sums arrive as text already
    ''' formatted by Str.
    ''' </summary>
    Public Sub subPrintTotPre(ByVal sSum_100 As String, ByVal sSum_200 As String, ByVal sSum_300 As String, ByVal sSum_450 As String, graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim MyFont As System.Drawing.Font

        usewidth = 650
        MyFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)

        XPosText = 50
        PrintText("Arial", 9.75!, False, False, globarrstrInfoTexts(233), graObj)

        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString(sSum_100, MyFont).Width
        PrintText("Arial", 9.75!, True, False, sSum_100, graObj)

        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(sSum_200, MyFont).Width
        PrintText("Arial", 9.75!, True, False, sSum_200, graObj)

        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString(sSum_300, MyFont).Width
        PrintText("Arial", 9.75!, True, False, sSum_300, graObj)

        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString(sSum_450, MyFont).Width
        PrintText("Arial", 9.75!, True, True, sSum_450, graObj)
    End Sub
	
    ''' <summary>
    ''' Centred rule titled by globarrstrInfoTexts(3), with line feeds before and after. The dash
    ''' count follows the same formula as PrintEvaluateLine.
    ''' </summary>
    Public Sub subPrintTrailerLine(ByVal fontName As String, ByVal fontSize As Single, ByRef iLengthOfLine As Short, ByVal graObj As System.Drawing.Graphics)
        Dim lineleng As Single
        Dim MyFont As System.Drawing.Font

        '======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)

        '======== Find the length of a character =========
        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)
        lineleng = (graObj.MeasureString(VB.StrDup(iLengthOfLine, "_"), MyFont).Width - graObj.MeasureString(globarrstrInfoTexts(3), MyFont).Width) / graObj.MeasureString(VB.StrDup(40, "-"), MyFont).Width

        '======== clear the line ========
        PrintText(fontName, fontSize, True, True, VB.StrDup(CInt(lineleng * 20), "-") & " " & globarrstrInfoTexts(3) & " " & VB.StrDup(CInt(lineleng * 20), "-"), graObj)

        '======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)
    End Sub
	
    ''' <summary>
    ''' Centred rule titled by globarrstrInfoTexts(2), laid out like subPrintTrailerLine; on the
    ''' specification sheet it heads the vehicle block.
    ''' </summary>
    Public Sub subPrintVehicleLine(ByVal fontName As String, ByVal fontSize As Single, ByRef iLengthOfLine As Short, ByVal graObj As System.Drawing.Graphics)
        Dim lineleng As Single
        Dim MyFont As System.Drawing.Font

        '======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)

        '======== Find the length of a character =========
        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)
        lineleng = (graObj.MeasureString(VB.StrDup(iLengthOfLine, "_"), MyFont).Width - graObj.MeasureString(globarrstrInfoTexts(2), MyFont).Width) / graObj.MeasureString(VB.StrDup(40, "-"), MyFont).Width

        '======== clear the line ========
        PrintText(fontName, fontSize, True, True, VB.StrDup(CInt(lineleng * 20), "-") & " " & globarrstrInfoTexts(2) & " " & VB.StrDup(CInt(lineleng * 20), "-"), graObj)

        '======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)
    End Sub
	
    ''' <summary>
    ''' Overlays limit curves from the law-limit tables on the graph. For each of the pressures 100,
    ''' 200, 300 and 450, fnGetLawLimVal returns one value and passes back a second through
    ''' nStopTypeCode. Both series are drawn as dashed polylines, followed by a dashed legend pair
    ''' below the graph. The "Brake" database must open; if it does not, End stops the whole
    ''' application.
    ''' </summary>
    Public Sub subPrnCorrSwed(ByVal graObj As System.Drawing.Graphics)
        Dim swedNoPress(4) As Short
        Dim swedNoRet(4) As Short

        Dim iPress As Short
        Dim sngLimit As Short

        Dim nDevNo As Short
        Dim nStopDev As Short
        Dim nStopDevCode As Short
        Dim nStopType As Short
        Dim nStopTypeCode As Short

        nDevNo = 0
        nStopDev = 0
        nStopDevCode = 0

        If Not DBACCESS.fnOpenDatabase("Brake", nDevNo, nStopDev, nStopDevCode) Then
            Cursor.Current = System.Windows.Forms.Cursors.Default
            End
        Else
            ' TBOpenLaw_Limit pairs with TBCloseLaw_limit after the loop; fnGetLawLimVal is called
            ' only between the two.
            TBOpenLaw_Limit()

            'Find limit values for the evaluate
            If (globnLaw = 1) Or (globnLaw = 2) Then
                ' Laws 1 and 2 read stop type 1, and law 3 reads stop type 2; for any other
                ' globnLaw, nStopType stays 0.
                nStopType = 1
            ElseIf globnLaw = 3 Then
                nStopType = 2
            End If

            ' Index 1 to 4 stands for 100, 200, 300 and 450 kPa. The arrays are declared 0 to 4,
            ' and index 0 is never filled.
            For iPress = 1 To 4
                Select Case iPress
                    Case 1
                        sngLimit = 100
                    Case 2
                        sngLimit = 200
                    Case 3
                        sngLimit = 300
                    Case 4
                        sngLimit = 450
                End Select

                swedNoPress(iPress) = fnGetLawLimVal(globnLaw, nStopType, sngLimit, nStopTypeCode)
                swedNoRet(iPress) = nStopTypeCode
            Next iPress

            TBCloseLaw_limit()
        End If

        Dim x1 As Short
        Dim x2 As Short
        Dim y1 As Short
        Dim y2 As Short
        x1 = 0
        x2 = 0
        ' Three segments join the four points. x is twice the pressure, so 200, 400, 600 and 900
        ' stand for 100, 200, 300 and 450 kPa; y is the value times −20; both are divided by 3
        ' when drawn. For example, a limit of 30 at 200 kPa gives y1 = −600, drawn 200 above the
        ' origin.
        For iPress = 1 To 3
            Select Case iPress
                Case 1
                    x1 = 200
                    x2 = x1 + 200
                Case 2
                    x1 = 400
                    x2 = x1 + 200
                Case 3
                    x1 = 600
                    x2 = x1 + 300
            End Select
            ' y is a Short, so the product is rounded to a whole number when it is assigned.
            y1 = swedNoPress(iPress) * 20 * (-1)
            y2 = swedNoPress(iPress + 1) * 20 * (-1)
            PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra + x1 / 3, YPosGra + y1 / 3, XPosGra + x2 / 3, YPosGra + y2 / 3, graObj)
        Next iPress

        x1 = 0
        x2 = 0
        For iPress = 1 To 3
            Select Case iPress
                Case 1
                    x1 = 200
                    x2 = x1 + 200
                Case 2
                    x1 = 400
                    x2 = x1 + 200
                Case 3
                    x1 = 600
                    x2 = x1 + 300
            End Select
            ' The second series, the codes returned through nStopTypeCode, uses the same x
            ' positions and scale and is also dashed.
            y1 = swedNoRet(iPress) * 20 * (-1)
            y2 = swedNoRet(iPress + 1) * 20 * (-1)
            PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra + x1 / 3, YPosGra + y1 / 3, XPosGra + x2 / 3, YPosGra + y2 / 3, graObj)

        Next iPress

        Dim sngFontSize As Single
        Dim sFont As String
        sngFontSize = 9.75!

        sFont = "Arial"

        PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra, YPosGra + 330 / 3, XPosGra + 300 / 3, YPosGra + 330 / 3, graObj)
        PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra, YPosGra + 420 / 3, XPosGra + 300 / 3, YPosGra + 420 / 3, graObj)

        XPosText = XPosGra + 315 / 3
        YPosText = YPosGra + 360 / 3

        PrintText(sFont, sngFontSize, False, False, globarrstrInfoTexts(73) & Space(1) & globarrstrInfoTexts(2) & "/" & globarrstrInfoTexts(3), graObj)
    End Sub
	
    ''' <summary>
    ''' Draws separate limit curves for vehicle and trailer: the vehicle pair dashed, from stop type
    ''' nStopType_Veh, and the trailer pair dotted, from nStopType_Tra, each read for 100, 200, 300
    ''' and 450 kPa. DrawPic2 calls it when globnLaw is 3, where the vehicle uses stop type 2 and
    ''' the trailer 3. Two legends follow below the origin: dashed lines at 110 and 140, and dotted
    ''' lines at 150 and 180.
    ''' </summary>
    Public Sub subPrnCorrVeh_EU(ByVal graObj As System.Drawing.Graphics)
        Dim nStopType As Object
        Dim x1 As Short
        Dim x2 As Short
        Dim y1 As Short
        Dim y2 As Short
        Dim swedNoPress_Veh(4) As Short
        Dim swedNoRet_Veh(4) As Short
        Dim swedNoPress_Tra(4) As Short
        Dim swedNoRet_Tra(4) As Short

        Dim iPress As Short
        Dim sngLimit As Short

        Dim nDevNo As Short
        Dim nStopDev As Short
        Dim nStopDevCode As Short
        Dim nStopType_Veh As Short
        Dim nStopType_Tra As Short
        Dim nStopTypeCode As Short

        nDevNo = 0
        nStopDev = 0
        nStopDevCode = 0

        If Not DBACCESS.fnOpenDatabase("Brake", nDevNo, nStopDev, nStopDevCode) Then
            Cursor.Current = System.Windows.Forms.Cursors.Default
            End
        Else
            TBOpenLaw_Limit()

            If (globnLaw = 1) Or (globnLaw = 2) Then
                nStopType = 1
            ElseIf globnLaw = 3 Then
                nStopType_Veh = 2
                nStopType_Tra = 3
            End If

            For iPress = 1 To 4
                Select Case iPress
                    Case 1
                        sngLimit = 100
                    Case 2
                        sngLimit = 200
                    Case 3
                        sngLimit = 300
                    Case 4
                        sngLimit = 450
                End Select

                ' The second lookup overwrites nStopTypeCode, so the vehicle code is stored before
                ' the trailer lookup runs.
                swedNoPress_Veh(iPress) = fnGetLawLimVal(globnLaw, nStopType_Veh, sngLimit, nStopTypeCode)
                swedNoRet_Veh(iPress) = nStopTypeCode

                swedNoPress_Tra(iPress) = fnGetLawLimVal(globnLaw, nStopType_Tra, sngLimit, nStopTypeCode)
                swedNoRet_Tra(iPress) = nStopTypeCode

            Next iPress

            TBCloseLaw_limit()
        End If

        x1 = 0
        x2 = 0
        For iPress = 1 To 3
            Select Case iPress
                Case 1
                    x1 = 200
                    x2 = x1 + 200
                Case 2
                    x1 = 400
                    x2 = x1 + 200
                Case 3
                    x1 = 600
                    x2 = x1 + 300
            End Select
            y1 = swedNoPress_Veh(iPress) * 20 * (-1)
            y2 = swedNoPress_Veh(iPress + 1) * 20 * (-1)
            PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra + x1 / 3, YPosGra + y1 / 3, XPosGra + x2 / 3, YPosGra + y2 / 3, graObj)
        Next iPress

        x1 = 0
        x2 = 0
        For iPress = 1 To 3
            Select Case iPress
                Case 1
                    x1 = 200
                    x2 = x1 + 200
                Case 2
                    x1 = 400
                    x2 = x1 + 200
                Case 3
                    x1 = 600
                    x2 = x1 + 300
            End Select
            y1 = swedNoRet_Veh(iPress) * 20 * (-1)
            y2 = swedNoRet_Veh(iPress + 1) * 20 * (-1)
            PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra + x1 / 3, YPosGra + y1 / 3, XPosGra + x2 / 3, YPosGra + y2 / 3, graObj)
        Next iPress

        Dim x3 As Short
        Dim x4 As Short
        x3 = 0
        x4 = 0
        For iPress = 1 To 3
            Select Case iPress
                Case 1
                    x3 = 200
                    x4 = x3 + 200
                Case 2
                    x3 = 400
                    x4 = x3 + 200
                Case 3
                    x3 = 600
                    x4 = x3 + 300
            End Select
            y1 = swedNoPress_Tra(iPress) * 20 * (-1)
            y2 = swedNoPress_Tra(iPress + 1) * 20 * (-1)
            ' Dash style 3 (Dot) tells the trailer curves apart from the dashed vehicle curves.
            PrintLine(System.Drawing.Color.Black, 3, 1, XPosGra + x3 / 3, YPosGra + y1 / 3, XPosGra + x4 / 3, YPosGra + y2 / 3, graObj)
        Next iPress

        Dim x5 As Short
        Dim x6 As Short
        x5 = 0
        x6 = 0
        For iPress = 1 To 3
            Select Case iPress
                Case 1
                    x5 = 200
                    x6 = x5 + 200
                Case 2
                    x5 = 400
                    x6 = x5 + 200
                Case 3
                    x5 = 600
                    x6 = x5 + 300
            End Select
            y1 = swedNoRet_Tra(iPress) * 20 * (-1)
            y2 = swedNoRet_Tra(iPress + 1) * 20 * (-1)
            PrintLine(System.Drawing.Color.Black, 3, 1, XPosGra + x5 / 3, YPosGra + y1 / 3, XPosGra + x6 / 3, YPosGra + y2 / 3, graObj)
        Next iPress

        PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra + 0 / 3, YPosGra + 330 / 3, XPosGra + 300 / 3, YPosGra + 330 / 3, graObj)
        PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra + 0 / 3, YPosGra + 420 / 3, XPosGra + 300 / 3, YPosGra + 420 / 3, graObj)

        XPosText = XPosGra + 315 / 3
        YPosText = YPosGra + 360 / 3

        PrintText("Arial", 9.75!, False, False, globarrstrInfoTexts(73) & Space(1) & globarrstrInfoTexts(2), graObj)

        ' The dotted legend pair sits 150 and 180 below the origin, with its label at 160 between
        ' them.
        PrintLine(System.Drawing.Color.Black, 3, 1, XPosGra + 0 / 3, YPosGra + 450 / 3, XPosGra + 300 / 3, YPosGra + 450 / 3, graObj)
        PrintLine(System.Drawing.Color.Black, 3, 1, XPosGra + 0 / 3, YPosGra + 540 / 3, XPosGra + 300 / 3, YPosGra + 540 / 3, graObj)

        XPosText = XPosGra + 315 / 3
        YPosText = YPosGra + 480 / 3

        PrintText("Arial", 9.75!, False, False, globarrstrInfoTexts(73) & Space(1) & globarrstrInfoTexts(3), graObj)

    End Sub
	
    ''' <summary>
    ''' One shared pair of limit curves for vehicle and trailer, read and drawn as in
    ''' subPrnCorrSwed. Only its legend sits lower, with lines at 120 and 150 below the origin and
    ''' the label at 130.
    ''' </summary>
    Public Sub subPrnCorrVeh_Tra_EU(ByVal graObj As System.Drawing.Graphics)
        Dim swedNoPress_Tra(4) As Short
        Dim swedNoRet_Tra(4) As Short

        Dim iPress As Short
        Dim sngLimit As Short

        Dim nDevNo As Short
        Dim nStopDev As Short
        Dim nStopDevCode As Short
        Dim nStopType As Short
        Dim nStopTypeCode As Short

        nDevNo = 0
        nStopDev = 0
        nStopDevCode = 0

        If Not DBACCESS.fnOpenDatabase("Brake", nDevNo, nStopDev, nStopDevCode) Then
            Cursor.Current = System.Windows.Forms.Cursors.Default
            End
        Else
            TBOpenLaw_Limit()

            'Find limit values for the evaluate
            If (globnLaw = 1) Or (globnLaw = 2) Then
                nStopType = 1
            ElseIf globnLaw = 3 Then
                nStopType = 2
            End If

            For iPress = 1 To 4
                Select Case iPress
                    Case 1
                        sngLimit = 100
                    Case 2
                        sngLimit = 200
                    Case 3
                        sngLimit = 300
                    Case 4
                        sngLimit = 450
                End Select

                swedNoPress_Tra(iPress) = fnGetLawLimVal(globnLaw, nStopType, sngLimit, nStopTypeCode)
                swedNoRet_Tra(iPress) = nStopTypeCode
            Next iPress

            TBCloseLaw_limit()
        End If

        Dim x1 As Short
        Dim x2 As Short
        Dim y1 As Short
        Dim y2 As Short
        x1 = 0
        x2 = 0
        For iPress = 1 To 3
            Select Case iPress
                Case 1
                    x1 = 200
                    x2 = x1 + 200
                Case 2
                    x1 = 400
                    x2 = x1 + 200
                Case 3
                    x1 = 600
                    x2 = x1 + 300
            End Select
            y1 = swedNoPress_Tra(iPress) * 20 * (-1)
            y2 = swedNoPress_Tra(iPress + 1) * 20 * (-1)
            PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra + x1 / 3, YPosGra + y1 / 3, XPosGra + x2 / 3, YPosGra + y2 / 3, graObj)
        Next iPress

        x1 = 0
        x2 = 0
        For iPress = 1 To 3
            Select Case iPress
                Case 1
                    x1 = 200
                    x2 = x1 + 200
                Case 2
                    x1 = 400
                    x2 = x1 + 200
                Case 3
                    x1 = 600
                    x2 = x1 + 300
            End Select
            y1 = swedNoRet_Tra(iPress) * 20 * (-1)
            y2 = swedNoRet_Tra(iPress + 1) * 20 * (-1)
            PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra + x1 / 3, YPosGra + y1 / 3, XPosGra + x2 / 3, YPosGra + y2 / 3, graObj)
        Next iPress

        Dim sngFontSize As Single
        Dim sFont As String
        sngFontSize = 9.75!

        sFont = "Arial"
        PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra + 0 / 3, YPosGra + 360 / 3, XPosGra + 300 / 3, YPosGra + 360 / 3, graObj)
        PrintLine(System.Drawing.Color.Black, 2, 1, XPosGra + 0 / 3, YPosGra + 450 / 3, XPosGra + 300 / 3, YPosGra + 450 / 3, graObj)

        XPosText = XPosGra + 315 / 3
        YPosText = YPosGra + 390 / 3
        PrintText(sFont, sngFontSize, False, False, globarrstrInfoTexts(73) & Space(1) & globarrstrInfoTexts(2) & "/" & globarrstrInfoTexts(3), graObj)
    End Sub
	
    Public Sub subPrnData(ByVal graObj As System.Drawing.Graphics)
        Dim gRet_100 As Single
        Dim gRet_200 As Single
        Dim gRet_300 As Single
        Dim gRet_450 As Single
        Dim iVeh_Tra As Short

        ' Val reads the leading number of the list text; empty or non-numeric text gives 0.
        iVeh_Tra = Val(frmGraph.DefInstance.lstPreNo.Text)

        Dim sngFontSize As Single
        Dim sFont As String
        Dim dashStyle As Short
        Dim linewidth As Short

        If iVeh_Tra = 0 Then '----Print values from retardation evaluation, vehicle
            gRet_100 = arrgSumRet_100
            gRet_200 = arrgSumRet_200
            gRet_300 = arrgSumRet_300
            gRet_450 = arrgSumRet_450
        Else
            subGetRetardValue(iVeh_Tra, gRet_100, gRet_200, gRet_300, gRet_450)
        End If

        ' dashStyle 0 is not one of PrintLine's codes, so the pen stays solid; only the width
        ' tells the two curves apart.
        dashStyle = 0
        linewidth = 3

        'Draw result
        subPrnLine(gRet_100, gRet_200, gRet_300, gRet_450, dashStyle, linewidth, graObj)

        'Draw trailer values
        iVeh_Tra = Val(frmGraph.DefInstance.lstPreNoTra.Text)

        If iVeh_Tra = 0 Then '----Print values from retardation evaluation, trailer
            gRet_100 = arrgSumRet_100_Tra
            gRet_200 = arrgSumRet_200_Tra
            gRet_300 = arrgSumRet_300_Tra
            gRet_450 = arrgSumRet_450_Tra
        Else
            subGetRetardValueTra(iVeh_Tra, gRet_100, gRet_200, gRet_300, gRet_450)
        End If

        dashStyle = 0
        linewidth = 1

        'Draw result
        subPrnLine(gRet_100, gRet_200, gRet_300, gRet_450, dashStyle, linewidth, graObj)

        sngFontSize = 9.75!

        sFont = "Arial"

        'Draw lines
        dashStyle = 0
        'Normal line
        linewidth = 3
        ' Legend sample for the vehicle, 3 wide like its curve. Its label starts 40 below the
        ' origin, a little above the line at 50.
        PrintLine(System.Drawing.Color.Black, dashStyle, linewidth, XPosGra + 0 / 3, YPosGra + 150 / 3, XPosGra + 300 / 3, YPosGra + 150 / 3, graObj)

        XPosText = XPosGra + 315 / 3
        YPosText = YPosGra + 120 / 3

        PrintText(sFont, sngFontSize, False, False, globarrstrInfoTexts(2), graObj)

        dashStyle = 0
        'Normal line
        linewidth = 1
        ' Legend sample for the trailer, 1 wide, at 80 below the origin, with its label starting
        ' at 70.
        PrintLine(System.Drawing.Color.Black, dashStyle, linewidth, XPosGra + 0 / 3, YPosGra + 240 / 3, XPosGra + 300 / 3, YPosGra + 240 / 3, graObj)

        XPosText = XPosGra + 315 / 3
        YPosText = YPosGra + 210 / 3

        PrintText(sFont, sngFontSize, False, False, globarrstrInfoTexts(3), graObj)

    End Sub
	
    ''' <summary>
    ''' Draws the polyline through the four values at 100, 200, 300 and 450 kPa and stops where the
    ''' line leaves the top of the graph. The top is the value 65, that is y = −65 × 20 = −1300,
    ''' drawn 1300/3 above the origin like the end of the Y axis. A segment that crosses the top is
    ''' cut at the crossing point, and drawing stops there; a segment that starts at or above the
    ''' top is not drawn at all.
    ''' </summary>
    Public Sub subPrnLine(ByRef gRet_100 As Single, ByRef gRet_200 As Single, ByRef gRet_300 As Single, ByRef gRet_450 As Single, ByVal dashStyle As Short, ByVal linewidth As Short, ByVal graObj As System.Drawing.Graphics)
        Dim x1 As Short
        Dim x2 As Short
        Dim y1 As Short
        Dim y2 As Short

        Dim sngM As Single
        Dim sngK As Single

        Dim iPress As Short
        Dim ok As Short
        x1 = 0
        x2 = 0
        For iPress = 1 To 3
            Select Case iPress
                Case 1
                    x1 = 200
                    x2 = x1 + 200
                    y1 = gRet_100 * 20 * (-1)
                    y2 = gRet_200 * 20 * (-1)
                Case 2
                    x1 = 400
                    x2 = x1 + 200
                    y1 = gRet_200 * 20 * (-1)
                    y2 = gRet_300 * 20 * (-1)
                Case 3
                    x1 = 600
                    x2 = x1 + 300
                    y1 = gRet_300 * 20 * (-1)
                    y2 = gRet_450 * 20 * (-1)
            End Select

            'Check that the line don't go outside the graph
            If y2 < -65 * 20 Then
                ' The whole segment lies above the top, so nothing more can be drawn.
                If y1 <= -65 * 20 Then GoTo NoMore
                ' Slope and intercept are worked out in value and kPa: y divided by 20 gives the
                ' value, and x divided by 2 gives the pressure. For example, 50 at 300 kPa and 80
                ' at 450 kPa give M = −600 / 20 / 150 = −0.2 and K = −50 + 0.2 × 300 = 10. The
                ' top, −65, is then reached at (−65 − 10) / −0.2 = 375 kPa, so x2 becomes 750.
                sngM = (y2 - y1) / 20 / ((x2 - x1) / 2)
                sngK = y1 / 20 - sngM * (x1 - 0) / 2

                ' y2 and x2 are Shorts, so the crossing pressure is rounded to a whole kPa before
                ' it is scaled back.
                y2 = -65
                x2 = (y2 - sngK) / sngM
                y2 = -65 * 20
                x2 = x2 * 2

                ' Marks the cut, so that the loop ends after drawing this last, shortened segment.
                ok = -1
            End If

            PrintLine(System.Drawing.Color.Black, dashStyle, linewidth, XPosGra + x1 / 3, YPosGra + y1 / 3, XPosGra + x2 / 3, YPosGra + y2 / 3, graObj)
            If ok = -1 Then GoTo NoMore
        Next iPress

NoMore:

    End Sub
	
    ''' <summary>
    ''' Centred rule titled by the upper-cased globarrstrInfoTexts(37); on page 2 it heads the brake
    ''' pressure tables. lineleng is a Short here, so the ratio is rounded to a whole number before
    ''' it is multiplied by 20, and each side gets a multiple of 20 dashes. For example, a ratio of
    ''' 2.4 gives 40 dashes on each side.
    ''' </summary>
    Public Sub PrintBrakePreLine(ByVal sFontName As String, ByVal sFontSize As Single, ByVal iLengthOfLine As Integer, ByVal graObj As System.Drawing.Graphics)
        Dim lineleng As Short

        '======== Line feed ========
        PrintText(sFontName, sFontSize, False, True, "", graObj)

        '======== Find the length of a character =========
        Dim MyFont As System.Drawing.Font
        MyFont = New System.Drawing.Font(sFontName, sFontSize, System.Drawing.FontStyle.Bold)
        lineleng = (graObj.MeasureString(VB.StrDup(iLengthOfLine, "_"), MyFont).Width - graObj.MeasureString(UCase(globarrstrInfoTexts(37)), MyFont).Width) / graObj.MeasureString(VB.StrDup(40, "-"), MyFont).Width

        '======== clear the line ========
        PrintText(sFontName, sFontSize, True, True, VB.StrDup(lineleng * 20, "-") & " " & UCase(globarrstrInfoTexts(37)) & " " & VB.StrDup(lineleng * 20, "-"), graObj)

        '======== Line feed ========
        PrintText(sFontName, sFontSize, False, True, "", graObj)
    End Sub
	
    ''' <summary>
    ''' One row of the vehicle axle table in four right-aligned columns with edges at 137.5, 275,
    ''' 412.5 and 550 (550 in quarters): axle number, tyre text, brake cylinder and lever. The
    ''' numbers use "####0", so 0 prints as 0 and 12 as 12, with no padding.
    ''' </summary>
    Public Sub subPrintAxle_line(ByVal fontName As String, ByVal fontSize As Single, ByVal strNo As String, ByVal strTyre As String, ByVal nBrakecyl As Short, ByVal nLever As Short, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Object
        Dim myformat As String
        Dim mynBrake As Object
        Dim mynLever As String
        Dim MyFont As System.Drawing.Font

        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)

        usewidth = 550
        myformat = "####0"
        mynBrake = Format(nBrakecyl, myformat)
        mynLever = Format(nLever, myformat)

        '======== Write nr =========
        XPosText = ((usewidth / 4) * 1) - graObj.MeasureString(strNo, MyFont).Width
        PrintText(fontName, fontSize, True, False, strNo, graObj)

        '======== Wheel =========
        XPosText = ((usewidth / 4) * 2) - graObj.MeasureString(strTyre, MyFont).Width
        PrintText(fontName, fontSize, True, False, strTyre, graObj)

        '======== Write brake cyl. =========
        XPosText = ((usewidth / 4) * 3) - graObj.MeasureString(CStr(mynBrake), MyFont).Width
        PrintText(fontName, fontSize, True, False, mynBrake, graObj)

        '======== Write nr =========
        XPosText = ((usewidth / 4) * 4) - graObj.MeasureString(mynLever, MyFont).Width
        PrintText(fontName, fontSize, True, True, mynLever, graObj)
    End Sub
	
    ''' <summary>
    ''' Trailer axle row in five right-aligned columns with edges at 110, 220, 330, 440 and 550:
    ''' number, axle type, tyre, brake cylinder and lever.
    ''' </summary>
    Public Sub subPrintAxle_lineTra(ByVal fontName As String, ByVal fontSize As Single, ByVal strNo As String, ByVal strTyre As String, ByVal strAxletype As String, ByVal nBrakecyl As Short, ByVal nLever As Short, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Object
        Dim myformat As String
        Dim mynBrake As Object
        Dim mynLever As String
        Dim MyFont As System.Drawing.Font

        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)

        usewidth = 550
        myformat = "####0"
        mynBrake = Format(nBrakecyl, myformat)
        mynLever = Format(nLever, myformat)

        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(strNo, MyFont).Width
        PrintText(fontName, fontSize, True, False, strNo, graObj)

        '======== Write axle type =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString(strAxletype, MyFont).Width
        PrintText(fontName, fontSize, True, False, strAxletype, graObj)

        '======== Wheel =========
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(strTyre, MyFont).Width
        PrintText(fontName, fontSize, True, False, strTyre, graObj)

        '======== Write brake cyl. =========
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString(CStr(mynBrake), MyFont).Width
        PrintText(fontName, fontSize, True, False, mynBrake, graObj)

        '======== Write nr =========
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString(mynLever, MyFont).Width
        PrintText(fontName, fontSize, True, True, mynLever, graObj)
    End Sub
	
    ''' <summary>
    ''' One axle row of a pressure table. The axle text is right-aligned to column 1 in regular
    ''' weight, and the four values follow in bold, right-aligned to columns 2 to 5 of the 650
    ''' width.
    ''' </summary>
    Public Sub subPrintAxlePre(ByVal sAxle As String, ByVal sPre1 As Object, ByVal sPre2 As String, ByVal sPre3 As String, ByVal sPre4 As String, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim MyFont As System.Drawing.Font

        usewidth = 650
        MyFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)

        '======== Write nr =========
        XPosText = ((usewidth / 5) * 1) - graObj.MeasureString(sAxle, MyFont).Width

        PrintText("Arial", 9.75!, False, False, sAxle, graObj)

        '======== Write CAV =========
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString(CStr(sPre1), MyFont).Width
        PrintText("Arial", 9.75!, True, False, CStr(sPre1), graObj)

        '======== Write press =========
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString(sPre2, MyFont).Width
        PrintText("Arial", 9.75!, True, False, sPre2, graObj)
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString(sPre3, MyFont).Width
        PrintText("Arial", 9.75!, True, False, sPre3, graObj)
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString(sPre4, MyFont).Width
        PrintText("Arial", 9.75!, True, True, sPre4, graObj)
    End Sub
	
    ''' <summary>
    ''' Evaluation part of the specification sheet: the vehicle heading, a row of sums, the row for
    ''' the chosen vehicle pre-pressure, then the same three parts for the trailer, and finally the
    ''' remark block.
    ''' </summary>
    Public Sub subPrintBody_Eval(ByVal fontName As String, ByVal fontSize As Single, ByRef iLengthOfLine As Short, ByVal graObj As System.Drawing.Graphics)
        Dim strTmp As Object
        ' nPrePress is never assigned, so it reaches the two _Eval_0 calls as Nothing, which
        ' converts to 0; those rows are labelled 0.
        Dim nPrePress As Object
        Dim strMsg As String
        Dim strLeft As String

        'Write retard Vehicle
        subPrintHeadVeh(fontName, fontSize, graObj)

        'Write retardation directive
        subPrintRetard_Eval_0(fontName, fontSize, nPrePress, graObj)

        'Write prepress
        subPrintPrePress(fontName, fontSize, graObj)

        'Write retard trailer
        subPrintHeadTra(fontName, fontSize, graObj)

        'Write retardation directive
        subPrintRetard_Eval_0_Tra(fontName, fontSize, nPrePress, graObj)

        'Write prepress
        subPrintPrePressTra(fontName, fontSize, graObj)

        '======== evaluation - remark from the user ========
        PrintText(fontName, fontSize, False, True, "", graObj)
        ' Remark heading on its own line, then the remark itself, reduced to one of two fixed
        ' texts.
        PrintText(fontName, fontSize, False, True, Trim(globarrstrInfoTexts(154)), graObj)
        strMsg = UCase(Trim(Msg_Save_Eval))

        ' A non-empty remark is compared case-insensitively, with both sides lowered, against
        ' texts 255 and 257. A remark containing either one becomes text 257, and anything else
        ' becomes text 256. An empty remark stays empty and prints as an empty text.
        If strMsg <> "" Then
            If InStr(1, LCase(strMsg), LCase(globarrstrInfoTexts(255)), CompareMethod.Binary) <> 0 Or InStr(1, LCase(strMsg), LCase(globarrstrInfoTexts(257)), CompareMethod.Binary) <> 0 Then
                strMsg = globarrstrInfoTexts(257)
            Else
                strMsg = globarrstrInfoTexts(256)
            End If
        End If

        ' Prints the message piece by piece up to each line feed, all on one line, since none of
        ' these calls ends the line. The loop ends when strMsg becomes a single space, the marker
        ' set after the last piece. A message that starts with a line feed has InStr 1, which is
        ' not above 1, so it is printed whole.
        Do Until strMsg = " "
            '======== remove line feed and call the print-function ========
            strTmp = InStr(1, strMsg, vbLf)
            If strTmp > 1 Then
                strLeft = Left(strMsg, (strTmp - 1))
                PrintText(fontName, fontSize, True, False, strLeft, graObj)
                ' Keeps the text after the line feed: Right takes Len minus the feed's position in
                ' characters.
                strMsg = Right(strMsg, Len(strMsg) - strTmp)
            ElseIf strMsg <> " " Then
                PrintText(fontName, fontSize, True, False, strMsg, graObj)
                strMsg = " "
            End If
        Loop

        '======== Line feed ========
        PrintText(fontName, fontSize, True, True, "", graObj)

    End Sub
	
    ''' <summary>
    ''' Customer, issuer and date rows of the specification sheet, read from frmRegDescr's text
    ''' boxes; subPrintMain_Spec copies them there before printing the sheet alone. Each value is
    ''' printed bold at X 150, the customer and issuer upper-cased.
    ''' </summary>
    Public Sub subPrintBody_Spec(ByVal fontName As String, ByVal fontSize As Single, ByRef iLengthOfLine As Short, ByVal graObj As System.Drawing.Graphics)
        Dim str_Date As String

        PrintText(fontName, fontSize, False, False, (globarrstrInfoTexts(126) & "  "), graObj)
        XPosText = 150
        PrintText(fontName, fontSize, True, True, UCase(Trim(frmRegDescr.DefInstance.tbCustomer.Text)), graObj)

        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(127) & " ", graObj)
        XPosText = 150
        PrintText(fontName, fontSize, True, True, UCase(Trim(frmRegDescr.DefInstance.tbIssuer.Text)), graObj)

        str_Date = globarrstrInfoTexts(114) & " "
        PrintText(fontName, fontSize, False, False, str_Date, graObj)

        XPosText = 150
        PrintText(fontName, fontSize, True, True, Trim(frmRegDescr.DefInstance.tbDate.Text), graObj)

    End Sub
	
    ''' <summary>
    ''' Trailer block of the specification sheet. It prints the registration and chassis texts from
    ''' frmRegDescr, the weight, a heading row, one row per trailer axle from the _Tra arrays, and
    ''' then the globarrstrInfoTexts(135) line, which adds text 129 when chkLKVTra is checked.
    ''' </summary>
    Public Sub subPrintBody_Tra(ByVal fontName As String, ByVal fontSize As Single, ByRef iLengthOfLine As Short, ByVal graObj As System.Drawing.Graphics)
        Dim use_width As Object
        Dim nAxleNo As Short
        Dim strTyre_diam As String
        Dim strType As Object
        Dim strNo As String
        Dim MyFont As System.Drawing.Font

        Dim nBrake_cyl As Short
        Dim nLever As Short


        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)

        'Register No + Chassino
        Dim strRegNo_Tra As String
        Dim strChassino_Tra As String

        strRegNo_Tra = UCase(Trim(frmRegDescr.DefInstance.tbRegNoTra.Text))
        strChassino_Tra = UCase(Trim(frmRegDescr.DefInstance.tbChassinoTra.Text))

        PrintText(fontName, fontSize, False, False, UCase(globarrstrInfoTexts(105)), graObj)
        PrintText(fontName, fontSize, True, False, strRegNo_Tra & "  ", graObj)

        ' The chassis label starts at X 200 whatever the width of the registration text before it.
        XPosText = 200
        PrintText(fontName, fontSize, False, False, UCase(globarrstrInfoTexts(128)), graObj)
        PrintText(fontName, fontSize, True, True, strChassino_Tra, graObj)

        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(98) & ":", graObj)
        PrintText(fontName, fontSize, True, True, CStr(globnWeightTra), graObj)

        PrintText(fontName, fontSize, True, True, "", graObj)

        ' The headings use fifths of 550, with edges at 110, 220, 330, 473 (4.3 fifths) and 550.
        use_width = 550
        XPosText = ((use_width / 5) * 1) - graObj.MeasureString(globarrstrInfoTexts(27), MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(27), graObj)

        XPosText = ((use_width / 5) * 2) - graObj.MeasureString(globarrstrInfoTexts(23) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(23) & " :", graObj)

        XPosText = ((use_width / 5) * 3) - graObj.MeasureString(globarrstrInfoTexts(56) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(56) & " :", graObj)

        XPosText = ((use_width / 5) * 4.3) - graObj.MeasureString(globarrstrInfoTexts(25) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(25) & " :", graObj)

        XPosText = ((use_width / 5) * 5) - graObj.MeasureString(globarrstrInfoTexts(26) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, True, globarrstrInfoTexts(26) & " :", graObj)
 
        ' Axles run from 1 to globnAxnoTra; a count of zero or less prints no rows.
        For nAxleNo = 1 To globnAxnoTra
            ' Str gives the axle number a leading space, so 3 becomes " 3".
            strNo = Str(CDbl(Trim(CStr(nAxleNo))))

            strTyre_diam = UCase(arrstrTyre_diam_Tra(nAxleNo))
            strType = arrstrType_Tra(nAxleNo)

            nBrake_cyl = arrnBrake_cyl_Tra(nAxleNo)
            nLever = arrnLever_Tra(nAxleNo)
            subPrintAxle_lineTra(fontName, fontSize, strNo, strTyre_diam, strType, nBrake_cyl, nLever, graObj)
        Next nAxleNo

        '======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)

        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(135), graObj)
        ' Both branches end the line, so the next text starts on a fresh line.
        If frmRegDescr.DefInstance.chkLKVTra.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintText(fontName, fontSize, True, True, (globarrstrInfoTexts(129) & "  "), graObj)
        Else
            PrintText(fontName, fontSize, False, True, "", graObj)
        End If


        '======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)
    End Sub
	
    ''' <summary>
    ''' Vehicle block of the specification sheet. It prints registration and chassis, a row of
    ''' product, type and driver texts, the weight, a four-column heading, one row per axle up to
    ''' globnDriver_AxleNo, and a line of the checked options.
    ''' </summary>
    Public Sub subPrintBody_Veh(ByVal fontName As String, ByVal fontSize As Single, ByRef iLengthOfLine As Short, ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Object
        Dim strType As Object
        Dim nAxleNo As Short
        Dim strTyre_diam As String
        Dim strNo As String
        Dim MyFont As System.Drawing.Font
        Dim nBrake_cyl As Short
        Dim nLever As Short
        Dim strChassino As String
        Dim strRegNo As String

        MyFont = New System.Drawing.Font(fontName, fontSize, System.Drawing.FontStyle.Bold)

        'Register No + Chassino

        strRegNo = UCase(Trim(frmRegDescr.DefInstance.tbRegNo.Text))
        strChassino = UCase(Trim(frmRegDescr.DefInstance.tbChassino.Text))

        PrintText(fontName, fontSize, False, False, UCase(globarrstrInfoTexts(105)), graObj)
        PrintText(fontName, fontSize, True, False, strRegNo & "  ", graObj)
        XPosText = 200
        PrintText(fontName, fontSize, False, False, UCase(globarrstrInfoTexts(128)), graObj)
        PrintText(fontName, fontSize, True, True, strChassino, graObj)

        PrintText(fontName, fontSize, False, False, UCase(globarrstrInfoTexts(51)) & ":", graObj)
        PrintText(fontName, fontSize, True, False, UCase(Trim(globstrProduct)) & "     ", graObj)
        PrintText(fontName, fontSize, True, False, UCase(Trim(strType)) & "     ", graObj)
        PrintText(fontName, fontSize, True, True, UCase(Trim(globstrVehicle_Driver)), graObj)

        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(98) & ":  ", graObj)
        PrintText(fontName, fontSize, True, True, CStr(globnWeightVeh), graObj)

        PrintText(fontName, fontSize, True, True, "", graObj)
 
        ' The heading edges are quarters of 550: 137.5, 275, 453.75 (3.3 quarters) and 550.
        usewidth = 550
        XPosText = ((usewidth / 4) * 1) - graObj.MeasureString(globarrstrInfoTexts(27), MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(27), graObj)

        XPosText = ((usewidth / 4) * 2) - graObj.MeasureString(globarrstrInfoTexts(56) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(56) & " :", graObj)

        XPosText = ((usewidth / 4) * 3.3) - graObj.MeasureString(globarrstrInfoTexts(25) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(25) & " :", graObj)

        XPosText = ((usewidth / 4) * 4) - graObj.MeasureString(globarrstrInfoTexts(26) & " :", MyFont).Width
        PrintText(fontName, fontSize, False, True, globarrstrInfoTexts(26) & " :", graObj)


        ' Rows run from 1 to globnDriver_AxleNo, taking tyre, brake cylinder and lever from the
        ' arrays at that index.
        For nAxleNo = 1 To globnDriver_AxleNo
            strNo = Str(CDbl(Trim(CStr(nAxleNo))))

            strTyre_diam = UCase(arrstrTyre_diam(nAxleNo))

            nBrake_cyl = arrnBrake_cyl(nAxleNo)
            nLever = arrnLever(nAxleNo)
            subPrintAxle_line(fontName, fontSize, strNo, strTyre_diam, nBrake_cyl, nLever, graObj)
        Next nAxleNo

        '======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)

        ' The three option texts share one line. LKV and Rvent leave the line open, and the Pilot
        ' branch ends it whether or not that box is checked.
        PrintText(fontName, fontSize, False, False, globarrstrInfoTexts(135), graObj)
        If frmRegDescr.DefInstance.chkLKV.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintText(fontName, fontSize, True, False, (globarrstrInfoTexts(129) & "  "), graObj)
        End If

        If frmRegDescr.DefInstance.chkRvent.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintText(fontName, fontSize, True, False, (globarrstrInfoTexts(130) & "  "), graObj)
        End If

        If frmRegDescr.DefInstance.chkPilot.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintText(fontName, fontSize, True, True, (globarrstrInfoTexts(131)), graObj)
        Else
            PrintText(fontName, fontSize, True, True, "", graObj)
        End If

        '======== Line feed ========
        PrintText(fontName, fontSize, False, True, "", graObj)
    End Sub
	
    ''' <summary>
    ''' Brake pressure tables for page 2. For the vehicle and then the trailer, it prints a title, a
    ''' heading row, one row per axle with its four pressures, and a totals row. Each axle row shows
    ''' the arrnBrakeP_100, _200, _300 and _450 values from left to right, and the totals add up the
    ''' same arrays.
    ''' </summary>
    Public Sub subPrintBrkPreBody(ByVal graObj As System.Drawing.Graphics)
        Dim nAxleNo As Short
        Dim myaxle As String
        Dim myPre As String
        Dim myCAV100 As String
        Dim myCAV200 As String
        Dim myCAV300 As String
        Dim CAV100Sum As Integer
        Dim CAV200Sum As Integer
        Dim CAV300Sum As Integer
        Dim CAV450Sum As Integer

        PrintText("Arial", 9.75!, True, True, globarrstrInfoTexts(2) & ":", graObj)
        subPrintBrkPreLine(graObj)

        For nAxleNo = 1 To globnDriver_AxleNo
            myaxle = Str(CDbl(Trim(CStr(nAxleNo))))
            myPre = Str(arrnBrakeP_100(nAxleNo))
            myCAV200 = Str(arrnBrakeP_200(nAxleNo))
            myCAV100 = Str(arrnBrakeP_300(nAxleNo))
            myCAV300 = Str(arrnBrakeP_450(nAxleNo))
            ' Running totals for the totals row; for example, axle values of 300 and 320 from
            ' arrnBrakeP_100 give a total of 620. The Integers start at 0 when declared.
            CAV100Sum = CAV100Sum + arrnBrakeP_100(nAxleNo)
            CAV200Sum = CAV200Sum + arrnBrakeP_200(nAxleNo)
            CAV300Sum = CAV300Sum + arrnBrakeP_300(nAxleNo)
            CAV450Sum = CAV450Sum + arrnBrakeP_450(nAxleNo)
            subPrintAxlePre(myaxle, myPre, myCAV200, myCAV100, myCAV300, graObj)
        Next nAxleNo

        subPrintTotPre(Str(CAV100Sum), Str(CAV200Sum), Str(CAV300Sum), Str(CAV450Sum), graObj)

        ' Reset so that the trailer totals do not include the vehicle's.
        CAV100Sum = 0
        CAV200Sum = 0
        CAV300Sum = 0
        CAV450Sum = 0

        PrintText("Arial", 9.75!, True, True, "", graObj)

        PrintText("Arial", 9.75!, True, True, globarrstrInfoTexts(3) & ":", graObj)
        '======== Line feed ========
        subPrintBrkPreLine(graObj)

        ' Trailer rows run from 1 to globnAxnoTra and use the _Tra arrays in the same column
        ' order.
        For nAxleNo = 1 To globnAxnoTra
            myaxle = Str(CDbl(Trim(CStr(nAxleNo))))
            myPre = Str(arrnBrakeP_100_Tra(nAxleNo))
            myCAV200 = Str(arrnBrakeP_200_Tra(nAxleNo))
            myCAV100 = Str(arrnBrakeP_300_Tra(nAxleNo))
            myCAV300 = Str(arrnBrakeP_450_Tra(nAxleNo))

            CAV100Sum = CAV100Sum + arrnBrakeP_100_Tra(nAxleNo)
            CAV200Sum = CAV200Sum + arrnBrakeP_200_Tra(nAxleNo)
            CAV300Sum = CAV300Sum + arrnBrakeP_300_Tra(nAxleNo)
            CAV450Sum = CAV450Sum + arrnBrakeP_450_Tra(nAxleNo)
            subPrintAxlePre(myaxle, myPre, myCAV200, myCAV100, myCAV300, graObj)
        Next nAxleNo

        subPrintTotPre(Str(CAV100Sum), Str(CAV200Sum), Str(CAV300Sum), Str(CAV450Sum), graObj)

        '======== Line feed ========
        PrintText("Arial", 9.75!, True, True, "", graObj)
    End Sub
	
    ''' <summary>
    ''' Heading row for a pressure table: globarrstrInfoTexts(232) right-aligned to column 1, then
    ''' texts 42 to 45 in bold in columns 2 to 5, ending the line.
    ''' </summary>
    Public Sub subPrintBrkPreLine(ByVal graObj As System.Drawing.Graphics)
        Dim usewidth As Short
        Dim MyFont As System.Drawing.Font


        usewidth = 650
        MyFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        XPosText = ((usewidth / 5) * 1) - (graObj.MeasureString(globarrstrInfoTexts(232), MyFont).Width)
        PrintText("Arial", 9.75!, False, False, globarrstrInfoTexts(232), graObj)
        XPosText = ((usewidth / 5) * 2) - graObj.MeasureString((globarrstrInfoTexts(42)), MyFont).Width
        PrintText("Arial", 9.75!, True, False, globarrstrInfoTexts(42), graObj)
        XPosText = ((usewidth / 5) * 3) - graObj.MeasureString((globarrstrInfoTexts(43)), MyFont).Width
        PrintText("Arial", 9.75!, True, False, globarrstrInfoTexts(43), graObj)
        XPosText = ((usewidth / 5) * 4) - graObj.MeasureString((globarrstrInfoTexts(44)), MyFont).Width
        PrintText("Arial", 9.75!, True, False, globarrstrInfoTexts(44), graObj)
        XPosText = ((usewidth / 5) * 5) - graObj.MeasureString((globarrstrInfoTexts(45)), MyFont).Width
        PrintText("Arial", 9.75!, True, True, globarrstrInfoTexts(45), graObj)
    End Sub
	
	''' <summary>
	''' Retardation tables on page 2. Two vehicle tables of four rows each come first, with the
	''' headings 0/5/10/20 and then 30/40/50/60, followed by a trailer table whose value column
	''' depends on globnPrePressTra. Row k, from 1 to 4, is labelled 100, 200, 300 or 450 kPa by the
	''' row printers.
	''' </summary>
	Public Sub subPrintEvalBody(ByRef iLengthOfLine As Short, ByVal graObj As System.Drawing.Graphics)
		Dim myretard20 As Object
		Dim myretard15 As Object
        Dim myretard15NOTE As Single
        Dim nAxleNo As Object
        Dim myretard_30 As Object
        Dim myretard_40 As Object
        Dim myretard_50 As Object

        Dim myretard_60 As Single

        Dim sNo As Short
		
		PrintText("Arial", 9.75!, True, True, globarrstrInfoTexts(2) & ":", graObj)
		subPrintPrePressLine(graObj)
		
		Dim retsum_0_20 As Object
		Dim retsum_0_15 As Object
		Dim retsum_0_10 As Object
		
		'======== write pre-press (kPa) or Retard (m/s_), CAV =========
		For nAxleNo = 1 To 4
			' The loop counter runs over the four pressure rows, not over axles; element k of
			' arrgRet_5, _10 and _20 fills row k.
			retsum_0_10 = arrgRet_5(nAxleNo)
			retsum_0_15 = arrgRet_10(nAxleNo)
			retsum_0_20 = arrgRet_20(nAxleNo)
            ' sNo converts the Object counter to the Short that the row printers take as nNo.
            sNo = nAxleNo
            subPrintRetard_1(sNo, retsum_0_10, retsum_0_15, retsum_0_20, graObj)
        Next 
        PrintText("Arial", 9.75!, True, True, "", graObj)

        subPrintPrePressLine2(graObj)

        For nAxleNo = 1 To 4
            ' The second table takes element k of arrgRet_30 to arrgRet_60 for row k, in column
            ' order.
            myretard_30 = arrgRet_30(nAxleNo)
            myretard_40 = arrgRet_40(nAxleNo)
            myretard_50 = arrgRet_50(nAxleNo)
            myretard_60 = arrgRet_60(nAxleNo)
            sNo = nAxleNo
            subPrintRetard_2(sNo, myretard_30, myretard_40, myretard_50, myretard_60, graObj)
		Next nAxleNo
        PrintText("Arial", 9.75!, True, True, "", graObj)
		PrintText("Arial", 9.75!, True, True, globarrstrInfoTexts(3) & ":", graObj)
		subPrintPrePressLineTra(globnPrePressTra, graObj)
		
		For nAxleNo = 1 To 4
            ' globnPrePressTra chooses which trailer array supplies the value column. For 0 the
            ' value is 0, and subPrintRetard_3 does not print it, because it tests the same
            ' global.
            Select Case globnPrePressTra
                Case 0
                    myretard20 = 0
                    myretard15NOTE = 0
                Case 5
                    myretard20 = 5
                    myretard15NOTE = arrgRet_5_Tra(nAxleNo)
                Case 10
                    myretard20 = 10
                    myretard15NOTE = arrgRet_10_Tra(nAxleNo)
                Case 20
                    myretard20 = 20
                    myretard15NOTE = arrgRet_20_Tra(nAxleNo)
                Case 30
                    myretard20 = 30
                    myretard15NOTE = arrgRet_30_Tra(nAxleNo)
                Case 40
                    myretard20 = 40
                    myretard15NOTE = arrgRet_40_Tra(nAxleNo)
                Case 50
                    myretard20 = 50
                    myretard15NOTE = arrgRet_50_Tra(nAxleNo)
                Case 60
                    myretard20 = 60
                    myretard15NOTE = arrgRet_60_Tra(nAxleNo)
                ' An unlisted trailer pre-pressure shows message 191, and End then stops the
                ' application in the middle of rendering the page.
                Case Else
                    Msg = globarrstrInfoTexts(191)
                    System.Windows.Forms.MessageBox.Show(Msg, " ", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand)
                    Cursor.Current = System.Windows.Forms.Cursors.Default
                    End
            End Select
            sNo = nAxleNo
            subPrintRetard_3(sNo, myretard15NOTE, graObj)
        Next 

    End Sub
End Class
