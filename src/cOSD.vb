''' <summary>
''' Draws a text string straight onto the desktop window's device context, and later clears it by
''' asking Windows to repaint the screen. ShowText builds a GDI font from the Font property on each
''' call, selects it into the desktop DC, draws the text with a transparent background, then
''' restores the previous font, deletes the new one and releases the DC. RemoveText invalidates and
''' erases the desktop and all its child windows, so their repaint covers the drawn text. The only
''' state kept between calls is the font, which starts as a copy of the default control font and may
''' be replaced before ShowText is called.
''' </summary>
Friend Class cOSD
    Private Declare Function CreateFont Lib "gdi32" Alias "CreateFontA" (ByVal H As Integer, ByVal w As Integer, ByVal E As Integer, ByVal O As Integer, ByVal Wgt As Integer, ByVal i As Integer, ByVal u As Integer, ByVal s As Integer, ByVal c As Integer, ByVal OP As Integer, ByVal CP As Integer, ByVal Q As Integer, ByVal PAF As Integer, ByVal F As String) As Integer

    Private Declare Function GetDesktopWindow Lib "user32" () As Integer
    Private Declare Function GetWindowDC Lib "user32" (ByVal hwnd As Integer) As Integer
    Private Declare Function SelectObject Lib "gdi32" (ByVal hdc As Integer, ByVal hObject As Integer) As Integer
    Private Declare Function DeleteObject Lib "gdi32" (ByVal hObject As Integer) As Integer
    Private Declare Function SetTextColor Lib "gdi32" (ByVal hdc As Integer, ByVal crColor As Integer) As Integer
    Private Declare Function SetBkMode Lib "gdi32" (ByVal hdc As Integer, ByVal nBkMode As Integer) As Integer
    Private Declare Function TextOut Lib "gdi32" Alias "TextOutA" (ByVal hdc As Integer, ByVal x As Integer, ByVal y As Integer, ByVal lpString As String, ByVal nCount As Integer) As Integer
    Private Declare Function ReleaseDC Lib "user32" (ByVal hwnd As Integer, ByVal hdc As Integer) As Integer

    Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)
    Private Declare Function RedrawWindow Lib "user32" (ByVal hwnd As Integer, ByVal lprcUpdate As IntPtr, ByVal hrgnUpdate As Integer, ByVal fuRedraw As Integer) As Integer

    Private Const RDW_ALLCHILDREN As Short = &H80
    Private Const RDW_ERASE As Short = &H4
    Private Const RDW_ERASENOW As Short = &H200
    Private Const RDW_FRAME As Short = &H400
    Private Const RDW_INTERNALPAINT As Short = &H2
    Private Const RDW_INVALIDATE As Short = &H1
    Private Const RDW_NOCHILDREN As Short = &H40
    Private Const RDW_NOERASE As Short = &H20
    Private Const RDW_NOFRAME As Short = &H800
    Private Const RDW_NOINTERNALPAINT As Short = &H10
    Private Const RDW_UPDATENOW As Short = &H100
    Private Const RDW_VALIDATE As Short = &H8

    Private Const FW_DONTCARE As Short = 0
    Private Const FW_THIN As Short = 100
    Private Const FW_EXTRALIGHT As Short = 200
    Private Const FW_ULTRALIGHT As Short = 200
    Private Const FW_LIGHT As Short = 300
    Private Const FW_NORMAL As Short = 400
    Private Const FW_REGULAR As Short = 400
    Private Const FW_MEDIUM As Short = 500
    Private Const FW_SEMIBOLD As Short = 600
    Private Const FW_DEMIBOLD As Short = 600
    Private Const FW_BOLD As Short = 700
    Private Const FW_EXTRABOLD As Short = 800
    Private Const FW_ULTRABOLD As Short = 800
    Private Const FW_HEAVY As Short = 900
    Private Const FW_BLACK As Short = 900

    Private Const TRANSPARENT As Short = 1
    Private Const OPAQUE As Short = 2

    ''' <summary>
    ''' Read on every ShowText call; if a caller sets it to Nothing, the first member access in
    ''' ShowText raises an error that the handler reports.
    ''' </summary>
    Private m_Font As Font

    Public Property Font() As Font
        Get
            Font = m_Font
        End Get
        Set(ByVal Value As Font)
            m_Font = Value
        End Set
    End Property

    ''' <summary>
    ''' The desktop window DC starts at the screen origin, so aLeft and aTop are screen pixels;
    ''' aFontColor is a GDI colour value in 0x00BBGGRR order.
    ''' </summary>
    Public Sub ShowText(ByVal aText As String, ByVal aTop As Integer, ByVal aLeft As Integer, Optional ByVal aFontColor As Integer = vbGreen)

        ' Display the CapsLock on screen
        On Error GoTo Err_Handler

        Dim lAppDC As Integer
        Dim lFont As Integer
        Dim lOldFont As Integer
        Dim lRetVal As Integer
        Dim hwnd As Integer

        ' The point size goes in as the height after CInt rounding: 8.25 points becomes 8, while a
        ' bold font gives weight 700 instead of 400.
        lFont = CreateFont(CInt(m_Font.SizeInPoints), 0, 0, 0, IIf(m_Font.Bold, FW_BOLD, FW_NORMAL), CInt(m_Font.Italic), CInt(m_Font.Underline), CInt(m_Font.Strikeout), m_Font.GdiCharSet, 0, 0, 0, 0, m_Font.Name)

        hwnd = GetDesktopWindow()
        lAppDC = GetWindowDC(hwnd)
        lOldFont = SelectObject(lAppDC, lFont)

        ' The colour and background mode are set on the shared desktop DC after the font is
        ' selected, so they apply to the TextOut call that follows.
        lRetVal = SetTextColor(lAppDC, aFontColor)
        ' Transparent mode draws only the glyph pixels and leaves whatever is on screen between
        ' them.
        lRetVal = SetBkMode(lAppDC, TRANSPARENT)
        ' Len gives the character count that TextOutA expects, so an empty string draws nothing.
        lRetVal = TextOut(lAppDC, aLeft, aTop, aText, Len(aText))
        ' Put the DC's own font back, so that the new one can be deleted.
        lRetVal = SelectObject(lAppDC, lOldFont)
        lRetVal = DeleteObject(lFont)

        lRetVal = ReleaseDC(hwnd, lAppDC)

        Exit Sub
Err_Handler:
        MsgBox("Display Caps OSD Function - Error: " & Err.Number & " " & Err.Description, MsgBoxStyle.Information)
    End Sub

    Public Sub RemoveText()

        ' Remove currently display OSD from the screen
        On Error GoTo Err_Handler

        ' Remove Old Text from Screen
        Dim lRetVal As Integer
        ' Passing window 0 targets the desktop; without RDW_UPDATENOW the repaint is only queued,
        ' so the text disappears when the windows next paint.
        lRetVal = RedrawWindow(0, 0, 0, RDW_INVALIDATE Or RDW_ERASE Or RDW_ALLCHILDREN)


        Exit Sub
Err_Handler:
        MsgBox("Clear Cap OSD Function - Error: " & Err.Number & " " & Err.Description, MsgBoxStyle.Information)
    End Sub

    Private Sub Class_Initialize()
        ' Cloning gives this instance its own Font object rather than a reference to the shared
        ' default.
        m_Font = Control.DefaultFont.Clone()
    End Sub

    Public Sub New()
        MyBase.New()
        ' Sets m_Font before any caller can reach ShowText.
        Class_Initialize()
    End Sub
End Class
