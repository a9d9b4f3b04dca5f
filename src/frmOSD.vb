Imports Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmOSD
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' These flags hold the strings "True" and "False" and are compared as exact text. Any other
    ''' value counts as not set.
    ''' </summary>
    Public myCapsOnFlag As String = "False" 
Public myCapsOffFlag As String = "False"
Public myCapsOn As String = "False"
Public myCapsOff As String = "False"
Public myOSDDisplayed As String = "False"


    Private TrayContextMenu As New System.Windows.Forms.ContextMenu
    Private Pressed(255) As Boolean 'maximum number of keys that we can check
    


    ''' <summary>
    ''' Sleep blocks the calling thread. Load calls it with 2000, which holds the UI thread for two
    ''' seconds before tmrTestCaps starts.
    ''' </summary>
    Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Int32)
Dim Numb As Integer
Dim Numbstr As String
Dim oKeyboard As clsKeyboard
    Dim blnKeyNum As Boolean
    Dim blnKeyCaps As Boolean
    Dim blnKeyScroll As Boolean
    Dim blnFlag As Boolean
    Dim cnt As Short
    Dim lngTop As Integer, lngLeft As Integer
    Dim c As New cOSD
    Public strmyOSFileName As String
Public myScrnumFileName As String

    
Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
Private Declare Function FindWindowEx Lib "user32" Alias "FindWindowExA" (ByVal hWnd1 As Integer, ByVal hWnd2 As Integer, ByVal lpsz1 As String, ByVal lpsz2 As String) As Integer
Private Declare Function ShowWindow Lib "user32" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer

Private Sub getScreen2Position()
On Error GoTo Errorhandler
        Dim strScrNumFileName As String
Dim FileWriter As System.IO.StreamWriter
Dim PositionInfo As System.IO.FileInfo
Dim outstr As String
Dim ReadFile As System.IO.StreamReader
    Dim fsoScrSettings As System.IO.FileInfo

' Without scr.pos no second-screen lookup takes place, and scr.num is still set to Screen2.
If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\scr.pos") = True Then
            fsoScrSettings = New System.IO.FileInfo(My.Application.Info.DirectoryPath & "\scr.pos")
            ReadFile = fsoScrSettings.OpenText()
            outstr = ReadFile.ReadLine
            ReadFile.Close()

            If outstr = "Top" Then
                ' With fewer than two screens, AllScreens(1) raises error 9 and the handler shows
                ' "Screen 2 was not found." before scr.num is written. For a 1080-high second
                ' screen, top = 1080 - 750 = 330.
                lngTop = (PixelsToTwipsY((System.Windows.Forms.Screen.AllScreens(1).Bounds.Height) / 2) / TwipsPerPixelY) * 2 - 750
                lngLeft = (PixelsToTwipsY((System.Windows.Forms.Screen.AllScreens(1).Bounds.Width) / 2) / TwipsPerPixelY) * 2 - 250
            ElseIf outstr = "Bottom" Then
                'Place the OSD at the bottom of the screen
                lngTop = (PixelsToTwipsY((System.Windows.Forms.Screen.AllScreens(1).Bounds.Height) / 2) / TwipsPerPixelY) * 2 - 250
                lngLeft = (PixelsToTwipsY((System.Windows.Forms.Screen.AllScreens(1).Bounds.Width) / 2) / TwipsPerPixelY) * 2 - 250
            End If
End If

        ' CreateText replaces any earlier content of scr.num.
        strScrNumFileName = My.Application.Info.DirectoryPath & "\scr.num"
            
    PositionInfo = New System.IO.FileInfo(strScrNumFileName)

    ' Create the file.
    FileWriter = PositionInfo.CreateText()

    ' Write the screen setting to the file.
    FileWriter.WriteLine("Screen2")
   
    ' Close the writer
    FileWriter.Close()

Exit Sub
Errorhandler:
Select Case Err.Number
Case 9
MsgBox("Screen 2 was not found.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DKOSD - Caps Lock - Status")
Case Else
MsgBox("Show in Screen two - Error: " & Err.Number & " " & Err.Description)
End Select

End Sub

Private Sub CheckKey(ByRef keynum As Integer)

    If My.Computer.Keyboard.CapsLock Then
        tmrTestCaps.Enabled = True
    End If

End Sub

Private Sub cmdCapNum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCapNum.Click
On Error GoTo Errorhandler
    'Check the Caps-lock or Num-lock status
    oKeyboard.GetLockStatus(blnKeyCaps, blnKeyNum, blnKeyScroll)
    Dim o As New cOSD

    If blnKeyCaps = True Then
        ' This falls back to the WINNT path when the WINDOWS one is missing. If neither file
        ' exists, the error goes to the handler below.
        If System.IO.File.Exists("C:\WINDOWS\Media\ding.wav") Then
            My.Computer.Audio.Play("C:\WINDOWS\Media\ding.wav", Microsoft.VisualBasic.AudioPlayMode.Background)
        Else
            My.Computer.Audio.Play("C:\WINNT\Media\ding.wav", Microsoft.VisualBasic.AudioPlayMode.Background)
        End If
        ' Set the font size
        o.Font = FontChangeBold(o.Font, True) 'that makes the font Bold
        o.Font = FontChangeSize(o.Font, 72)
        ' The twips conversion cancels out and leaves pixels. On a 1080-high screen with the
        ' 72-point font, 1080 - 72 - 50 = 958.
        Me.lngTop = (PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) / TwipsPerPixelY) - o.Font.SizeInPoints - 50
        Me.lngLeft = (PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) / TwipsPerPixelY) - o.Font.SizeInPoints - 50
        'The message string in the font color wanted and put in the size and location.
        '###############################################################################
        o.ShowText("Caps Lock is ON", 300, 250, vbGreen)
        tmrRemoveText.Enabled = True
        '###############################################################################
    Else
        ' Set the font size
        o.Font = FontChangeBold(o.Font, True) 'that makes the font Bold
        o.Font = FontChangeSize(o.Font, 72)
        If System.IO.File.Exists("C:\WINDOWS\Media\chimes.wav") Then
            My.Computer.Audio.Play("C:\WINDOWS\Media\chimes.wav", Microsoft.VisualBasic.AudioPlayMode.Background)
        Else
            My.Computer.Audio.Play("C:\WINNT\Media\chimes.wav", Microsoft.VisualBasic.AudioPlayMode.Background)
        End If
        'The message string in the font color wanted and put in the size and location.
        '###############################################################################
        o.ShowText("Caps Lock is OFF", 300, 250, vbGreen)
        '###############################################################################
    End If
    tmrRemoveText.Enabled = True
Exit Sub
Errorhandler:
    MsgBox("Caps Command - Error: " & Err.Number & " " & Err.Description, MsgBoxStyle.Information)

End Sub

Private Sub cmdHideIcons_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHideIcons.Click
On Error GoTo Errorhandler

        Dim hWnd1 As Integer

    ' hide
       ' With parent and child both 0, FindWindowEx searches the top-level windows for class
       ' "Progman". ShowWindow with 0 hides that window.
       hWnd1 = FindWindowEx(0, 0, "Progman", vbNullString)
       ShowWindow(hWnd1, 0)

Exit Sub
Errorhandler:
    MsgBox("Clear Icons - Error: " & Err.Number & " " & Err.Description, MsgBoxStyle.Information)

End Sub

Private Sub cmdShowicons_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdShowicons.Click
On Error GoTo Errorhandler
        Dim hWnd1 As Integer
    ' show
       hWnd1 = FindWindowEx(0, 0, "Progman", vbNullString)
       ShowWindow(hWnd1, 5)

Exit Sub
Errorhandler:
    MsgBox("Display Icons - Error: " & Err.Number & " " & Err.Description, MsgBoxStyle.Information)

End Sub

Private Sub cmdRemove_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRemove.Click
On Error GoTo Errorhandler
    Dim o As New cOSD

    'Remove the current string text
    o.RemoveText()
    tmrRemoveText.Enabled = True

Exit Sub
Errorhandler:
    MsgBox("Clear Caps OSD command - Error: " & Err.Number & " " & Err.Description, MsgBoxStyle.Information)

End Sub

Private Sub cmdShow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdShow.Click
    Dim o As New cOSD

    ' Set the font size
    o.Font = FontChangeBold(o.Font, True) 'that makes the font Bold
    o.Font = FontChangeSize(o.Font, 72)
    'The message string in the font color wanted and put in the size and location.
    '###############################################################################
    o.ShowText(Text1.Text, 300, 250, vbGreen)
    '###############################################################################

End Sub

Private Sub Command1_Click()
    Dim o As New cOSD

    o.RemoveText()

End Sub

Private Sub Command2_Click()
    
End Sub

Private Sub frmOSD_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

On Error GoTo Errorhandler
    'Set the form not visible until we show the message that we want
    ' Set the form position
   
    Me.Left = 5000
    Me.Top = 5000
    ' The form is parked at 5000,5000 and hidden, so nothing shows until TestCaps moves it to
    ' lngTop and lngLeft.
    Me.Hide()
    ' Set the size of the form
    Me.Width = 1054
    ' This size bounds the text region built in TestCaps. The designer size of 108 x 24 would clip
    ' it.
    Me.Height = 272
    'set the boolean for clearing the OSD if a text string has not been displayed
    OSDCleared = True
    'Create a keyboard object
    oKeyboard = New clsKeyboard
    ' Set the font size
    Dim o As New cOSD
    ' Set the font size
    o.Font = FontChangeBold(o.Font, True) 'that makes the font Bold
    o.Font = FontChangeSize(o.Font, 32)

    'Intilize and Create the system tray object for the keyboard status
    'Add menu item for About to the form menu
    TrayContextMenu.MenuItems.Add("&About", AddressOf mnuAbout_click)
    'Add menu item to the form menu
    TrayContextMenu.MenuItems.Add("&Center of screen", AddressOf Me.mnuTopCenter_click)
    'Add menu item to the form menu
    TrayContextMenu.MenuItems.Add("&Bottom of screen", AddressOf Me.mnuBottomCenter_click)
    'Add menu item to the form menu
    TrayContextMenu.MenuItems.Add("&Show in Screen 2", AddressOf Me.mnuShowinScreen2_click)
    'Add a separator bar in the menu
    TrayContextMenu.MenuItems.Add("-")
    ' Exit the system tray
    TrayContextMenu.MenuItems.Add("&Exit", AddressOf mnuExit_click)
    niMain.Text = "DKOSD - Caps Lock Status"
    niMain.Icon = Me.Icon
    niMain.ContextMenu = TrayContextMenu
    niMain.Visible = True


    'Check if there is a custom position for the OSD
    If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\scr.pos") = True Then
        'if well place the OSD at that position
        Dim fsoScrSettings As System.IO.FileInfo
        Dim outstr As String
        Dim ReadFile As System.IO.StreamReader

        'Open the file
            fsoScrSettings = New System.IO.FileInfo(My.Application.Info.DirectoryPath & "\scr.pos")
            ReadFile = fsoScrSettings.OpenText()
            ' ReadLine gives Nothing for an empty file. Then neither Top nor Bottom matches, and
            ' lngTop and lngLeft stay 0.
            outstr = ReadFile.ReadLine
            ReadFile.Close()

            If outstr = "Top" Then
                'Place the OSD at the top of the screen
                '###############################################################################
                lngTop = (PixelsToTwipsY((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) / 2) / TwipsPerPixelY) - o.Font.SizeInPoints * 2 - 100
                lngLeft = (PixelsToTwipsY((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) / 2) / TwipsPerPixelY) - o.Font.SizeInPoints * 2 - 250
                '###############################################################################
            ElseIf outstr = "Bottom" Then
                'Place the OSD at the bottom of the screen
                '###############################################################################
                lngTop = (PixelsToTwipsY((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height)) / TwipsPerPixelY) - o.Font.SizeInPoints - 115
                lngLeft = (PixelsToTwipsY((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) / 2) / TwipsPerPixelY) - (o.Font.SizeInPoints) * 2 - 250
                '###############################################################################
            End If
        Else
            'No custom position
            'Place the OSD at the top of the screen
            '###############################################################################
            lngTop = (PixelsToTwipsY((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) / 2) / TwipsPerPixelY) - o.Font.SizeInPoints * 2 - 100
            lngLeft = (PixelsToTwipsY((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) / 2) / TwipsPerPixelY) - o.Font.SizeInPoints * 2 - 250

            '###############################################################################
            'The file does not exist, create it.
            strmyOSFileName = My.Application.Info.DirectoryPath & "\scr.pos"
            

        Dim PositionInfo As System.IO.FileInfo
        Dim FileWriter As System.IO.StreamWriter
    PositionInfo = New System.IO.FileInfo(strmyOSFileName)

    ' Create the file.
    FileWriter = PositionInfo.CreateText()

    ' Write the string out to the file.
    FileWriter.WriteLine("Top")
   
    ' Close the writer
    FileWriter.Close()

        End If

        'Check if there is a custom number of screens to show in
        If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\scr.num") = True Then
        'if well show the OSD on single screen or screen 2
        Dim fsoScrSettings As System.IO.FileInfo
        Dim outstr As String
        Dim ReadFile As System.IO.StreamReader
        
        'Open the file
            fsoScrSettings = New System.IO.FileInfo(My.Application.Info.DirectoryPath & "\scr.num")
            ReadFile = fsoScrSettings.OpenText()
            outstr = ReadFile.ReadLine
            ReadFile.Close()

            If outstr = "Screen2" Then
                Dim oReader As System.IO.StreamReader
Dim reader As System.IO.FileInfo
Dim Positioninfo1 As String
' scr.pos exists here in every case, because the branch above creates it when it is missing.
reader = New System.IO.FileInfo(My.Application.Info.DirectoryPath & "\scr.pos")
            oReader = reader.OpenText()

            ' Read the information.
            Positioninfo1 = oReader.ReadLine()

            ' Close the stream.
            oReader.Close()

            If Positioninfo1 = "Top" Then
                'Place the OSD at the top of the screen
                '###############################################################################
                lngTop = (PixelsToTwipsY((System.Windows.Forms.Screen.AllScreens(1).Bounds.Height) / 2) / TwipsPerPixelY) * 2 - 750
                lngLeft = (PixelsToTwipsY((System.Windows.Forms.Screen.AllScreens(1).Bounds.Width) / 2) / TwipsPerPixelY) * 2 - 250
                '###############################################################################
            ElseIf Positioninfo1 = "Bottom" Then
                'Place the OSD at the bottom of the screen
                '###############################################################################
                lngTop = (PixelsToTwipsY((System.Windows.Forms.Screen.AllScreens(1).Bounds.Height) / 2) / TwipsPerPixelY) * 2 - 250
                lngLeft = (PixelsToTwipsY((System.Windows.Forms.Screen.AllScreens(1).Bounds.Width) / 2) / TwipsPerPixelY) * 2 - 250
            '###############################################################################
            End If
        End If
    End If
    'Create a slight delay so that the Form can load correctly
    Sleep(2000)
    'Start the timer to check for Caps Lock
    tmrTestCaps.Enabled = True
        Exit Sub
Errorhandler:
    ' Any handled error ends Load here, so the steps after the failing line do not run, but
    ' tmrTestCaps is still started below. Error 53 is passed over with no message.
    Select Case Err.Number
        Case 53
        Case 75
            ' Error 75 clears any text and resets the display state so the next change can be
            ' shown.
            Call cmdRemove_Click(cmdRemove, New System.EventArgs())
            OSDCleared = True
            tmrRemoveText.Enabled = False
        Case Else
            MsgBox("DKOSD Load - Error: " & Err.Number & " " & Err.Description, MsgBoxStyle.Information)
    End Select
    tmrTestCaps.Enabled = True
End Sub

Private Sub mnuShowinScreen2_click(sender As System.Object, e As System.EventArgs)

    getScreen2Position()
End Sub
Private Sub mnuAbout_click(sender As System.Object, e As System.EventArgs)
    MsgBox("DKOSD - Caps-Lock Status" + Chr(13) + Chr(13) & _
                  "Displays the Caps-Lock status of either:" + Chr(13) & """Caps Lock is ON""" + Chr(13) & "  or" + Chr(13) & """Caps Lock is OFF""" + Chr(13) & "...right on your screen." + Chr(13) + Chr(13) & "Developed by: TelreRel (2008)" & Chr(13) & "Version: " & Application.ProductVersion.ToString & Chr(13) + Chr(13) + Chr(13) & "Visit our website: http://www.dkpcode.example", MsgBoxStyle.Information, "About")

End Sub
    Private Sub mnuTopCenter_click(sender As System.Object, e As System.EventArgs)
                ' c's font is never changed in this form, so the offset depends on the cOSD
                ' default font size, unlike Load, which uses 32 points.
                lngTop = (PixelsToTwipsY((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) / 2) / TwipsPerPixelY) - c.Font.SizeInPoints * 2 - 100
                lngLeft = (PixelsToTwipsY((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) / 2) / TwipsPerPixelY) - c.Font.SizeInPoints * 2 - 250

            strmyOSFileName = My.Application.Info.DirectoryPath & "\scr.pos"

        Dim PositionInfo As System.IO.FileInfo
        Dim FileWriter As System.IO.StreamWriter
    PositionInfo = New System.IO.FileInfo(strmyOSFileName)

    ' Create the file.
    FileWriter = PositionInfo.CreateText()

    ' Write the string out to the file.
    FileWriter.WriteLine("Top")

    ' Close the writer
        FileWriter.Close()

       'Setup file to place value for what screen to show in

            Dim strScrNumFileName As String
            ' Resetting scr.num to Screen1 makes the next start use the primary screen again.
            strScrNumFileName = My.Application.Info.DirectoryPath & "\scr.num"

        Dim PositionInfo1 As System.IO.FileInfo
        Dim FileWriter1 As System.IO.StreamWriter
    PositionInfo1 = New System.IO.FileInfo(strScrNumFileName)

    ' Create the file.
    FileWriter1 = PositionInfo1.CreateText()

    ' Write the string out to the file.
    FileWriter1.WriteLine("Screen1")
   

    ' Close the writer
    FileWriter1.Close()

End Sub
    Private Sub mnuBottomCenter_click(sender As System.Object, e As System.EventArgs)
                lngTop = (PixelsToTwipsY((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height)) / TwipsPerPixelY) - c.Font.SizeInPoints - 115
                lngLeft = (PixelsToTwipsY((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) / 2) / TwipsPerPixelY) - (c.Font.SizeInPoints) * 2 - 250
                strmyOSFileName = My.Application.Info.DirectoryPath & "\scr.pos"

        Dim PositionInfo As System.IO.FileInfo
        Dim FileWriter As System.IO.StreamWriter
    PositionInfo = New System.IO.FileInfo(strmyOSFileName)

    ' Create the file.
    FileWriter = PositionInfo.CreateText()

    ' Write the string out to the file.
    FileWriter.WriteLine("Bottom")

    ' Close the writer
        FileWriter.Close()

        'Setup file to place value for what screen to show in

            Dim strScrNumFileName As String
            strScrNumFileName = My.Application.Info.DirectoryPath & "\scr.num"

        Dim PositionInfo1 As System.IO.FileInfo
        Dim FileWriter1 As System.IO.StreamWriter
    PositionInfo1 = New System.IO.FileInfo(strScrNumFileName)

    ' Create the file.
    FileWriter1 = PositionInfo1.CreateText()

    ' Write the string out to the file.
    FileWriter1.WriteLine("Screen1")
   
    ' Close the writer
    FileWriter1.Close()

    End Sub
''' <summary>
''' End stops the process at once, and no form closing events run.
''' </summary>
Private Sub mnuExit_click(sender As System.Object, e As System.EventArgs)
    End
End Sub
Private Sub tmrRemoveText_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrRemoveText.Tick
' Remove the message and hide the OSD 
    'Remove the current string text
    '###############################################################################
On Error GoTo Errorhandler
' cmdRemove_Click clears the drawn text through a new cOSD and turns tmrRemoveText on again.
Call cmdRemove_Click(cmdRemove, New System.EventArgs())
    Me.TopMost = False
    Me.SendToBack()
    Me.Hide()
    ' This lets TestCaps show the next Caps Lock change.
    OSDCleared = True
    ' This must come after the cmdRemove_Click call, because that handler turns tmrRemoveText on
    ' again. In the other order the timer would keep ticking.
    tmrRemoveText.Enabled = False
    Exit Sub
Errorhandler:
    MsgBox("Clear Caps OSD - Error: " & Err.Number & " " & Err.Description, MsgBoxStyle.Information)
End Sub

Public Sub TestCaps()
' On an error the next statement runs, so a failing sound or region call does not stop the flag
' and timer updates below.
On Error Resume Next
' Check for and toggle the status of capslock
    'and display a message on the screen
    Dim o As New cOSD
    Dim fntFamily As FontFamily
Dim intStyle As Integer
Dim strEmphasis As StringFormat
Dim myPath As Drawing2D.GraphicsPath
Dim intSize As Integer
Dim strText As String
    If myCapsOn = "True" Then
        ' Only show the message once until the Caps Lock state changes
        If myCapsOnFlag = "True" Then
            ' This state is already shown, so there is nothing to do until Caps Lock changes.
            Exit Sub
        Else
            ' Set the text string and font size
            o.Font = FontChangeBold(o.Font, True) 'that makes the font Bold
            o.Font = FontChangeSize(o.Font, 72)
            'The message string in the font color wanted and put in the size and location.

            'We test the global boolean variable to see if the OSD has been clear before
            'we display the message on screen
            '###############################################################################
            'This section prevents the flashing of the OSD, also it prevents the problem of 
            ' having to press the "Caps/Num-lock key twice to get it to show on screen
            If OSDCleared = True Then
                ' This uses the same fallback as cmdCapNum_Click. An error from a missing file is
                ' skipped by On Error Resume Next.
                If System.IO.File.Exists("C:\WINDOWS\Media\ding.wav") Then
                    My.Computer.Audio.Play("C:\WINDOWS\Media\ding.wav", Microsoft.VisualBasic.AudioPlayMode.Background)
                Else
                    My.Computer.Audio.Play("C:\WINNT\Media\ding.wav", Microsoft.VisualBasic.AudioPlayMode.Background)
                End If

                Me.Top = lngTop
                Me.Left = lngLeft

                myPath = New Drawing2D.GraphicsPath(Drawing2D.FillMode.Alternate)
                strText = "Caps Lock is ON"
                fntFamily = New FontFamily("Arial")
                intStyle = FontStyle.Regular
                intSize = 80
                strEmphasis = StringFormat.GenericDefault
                ' The path is built at size 80 with the glyphs starting at the form's top-left
                ' corner.
                myPath.AddString(strText, fntFamily, intStyle, intSize, New Point(0, 0), strEmphasis)

                ' The window shows only inside the letter outlines, so with the lime back color
                ' the text appears as lime letters. Glyphs reaching past the form size set in Load
                ' are cut off.
                Me.Region = New Region(myPath)
                Me.Show()
                Me.TopMost = True
                Me.BringToFront()
                niMain.Text = "DKOSD - Caps Lock is ON"
                ' The on/off flags change only inside this branch. A Caps Lock change that arrives
                ' while the last message is still up is retried on each tick and shown once the
                ' removal tick has run.
                myOSDDisplayed = "True"
                myCapsOffFlag = "False"
                myCapsOnFlag = "True"
                OSDCleared = False
            End If
            tmrRemoveText.Enabled = True
        End If
    Else
        ' Only show the message once until the Caps Lock state changes
        If myCapsOffFlag = "True" Then
            Exit Sub
        Else
            ' Set the text string and font size
            o.Font = FontChangeBold(o.Font, True) 'that makes the font Bold
            o.Font = FontChangeSize(o.Font, 72)
            'The message string in the font color wanted and put in the size and location.
            '###############################################################################
            'This section prevents the flashing of the OSD, also it prevents the problem of 
            ' having to press the "Caps/Num-lock key twice to get it to show on screen
            If OSDCleared = True Then
                If System.IO.File.Exists("C:\WINDOWS\Media\chimes.wav") Then
                    My.Computer.Audio.Play("C:\WINDOWS\Media\chimes.wav", Microsoft.VisualBasic.AudioPlayMode.Background)
                Else
                    My.Computer.Audio.Play("C:\WINNT\Media\chimes.wav", Microsoft.VisualBasic.AudioPlayMode.Background)
                End If
                Me.Top = lngTop
                Me.Left = lngLeft

                Dim myPath1 As New Drawing2D.GraphicsPath(Drawing2D.FillMode.Alternate)
                Dim strText1 As String = "Caps Lock is OFF"
                Dim fntFamily1 As New FontFamily("Arial")
                Dim intStyle1 As Integer = FontStyle.Regular
                Dim intSize1 As Integer = 80
                Dim strEmphasis1 As StringFormat = StringFormat.GenericDefault
                myPath1.AddString(strText1, fntFamily1, intStyle1, intSize1, New Point(0, 0), strEmphasis1)

                Me.Region = New Region(myPath1)
                Me.Show()
                Me.TopMost = True
                Me.BringToFront()
                niMain.Text = "DKOSD - Caps Lock is OFF"
                myOSDDisplayed = "True"
                myCapsOnFlag = "False"
                myCapsOffFlag = "True"
                OSDCleared = False
            End If
        End If
    End If
    ' This runs on every pass that gets past the once-per-state check. A later message therefore
    ' waits until tmrRemoveText_Tick sets OSDCleared back to True.
    OSDCleared = False
    tmrRemoveText.Enabled = True
End Sub
    
Private Sub tmrTestCaps_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrTestCaps.Tick
On Error GoTo Errorhandler
' Display message
    Dim capsinfo As Boolean
    ' The state is read on every tick, and TestCaps decides whether anything changed.
    capsinfo = My.Computer.Keyboard.CapsLock
    If capsinfo Then
        myCapsOn = "True"
        myCapsOff = "False"
    Else
        myCapsOff = "True"
        myCapsOn = "False"
    End If
    TestCaps()
    Exit Sub
Errorhandler:
    MsgBox("Check Caps Lock Status - Error: " & Err.Number & " " & Err.Description, MsgBoxStyle.Information)
End Sub

Private Sub _KEY_58_Click(sender As System.Object, e As System.EventArgs) Handles _KEY_58.Click

End Sub
End Class
