''' <summary>
''' Shows the main form at a position read from an ini file, then loops forever, pumping window
''' messages and repainting a status label from the connection and close flags. The ini file holds
''' form top, form left, PTiom and ComMod in that order, and the save routine writes them back in
''' the same order. Sound codes map to named wav files.
''' </summary>
Module UsbUVIO_Main


    Public ConFlg As Short, CloseF As Short
    Public Const spn As String = "               "

    Public PTiom As Short, ComMod As Short

    Public IoFrmTop As Integer, IoFrmLeft As Integer
    Public DirData As String
    ''.... wav...
    Public Const OKsound As Short = 0
    Public Const NGsound As Short = 1
    Public Const ATNsound As Short = 2
    Public Const ATNsound2 As Short = 3
    Public Const BeepSnd As Short = 4
    Public Const ClickSnd As Short = 5
    Public Const ClickSnd2 As Short = 6

    Sub Main()

        ' Every file path is built from this relative folder, so it must be set before the ini
        ' file is read.
        DirData = "..\Dat\"
        Call frmUsbUVIOMainInit() 'ini...
        frmUsbUVIOMain.Top = IoFrmTop : frmUsbUVIOMain.Left = IoFrmLeft
        frmUsbUVIOMain.Visible = True

        ' The condition is always true, so this loop runs until the process ends; DoEvents keeps
        ' the form responsive between one-tick sleeps.
        While 1
            System.Windows.Forms.Application.DoEvents()
            USB_UVIO_WB.Sleep(1)

            ' The label turns green only when ConFlg is -1 (True) and CloseF is 0; any other
            ' combination shows Comm Off.
            If ConFlg = -1 And CloseF = 0 Then
                CObj(frmUsbUVIOMain.Controls("lblConf")).BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                CObj(frmUsbUVIOMain.Controls("lblConf")).Text = spn + "Comm  On"
            Else
                CObj(frmUsbUVIOMain.Controls("lblConf")).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
                CObj(frmUsbUVIOMain.Controls("lblConf")).Text = spn + "Comm Off"
            End If
        End While
    End Sub


    Sub frmUsbUVIOMainInit()
        Dim fp As Short
        Dim frmTop As Short, frmLeft As Short

        ''. GetData ini  ... 
        On Error GoTo ErrEND
        ' GetAttr raises an error if the ini file is missing, which jumps to ErrEND before any
        ' open; the returned value is overwritten.
        fp = GetAttr(DirData & "UsbUVIO_Iom.ini")
        fp = FreeFile()
        FileOpen(fp, DirData & "UsbUVIO_Iom.ini", OpenMode.Input)
        Input(fp, frmTop) : Input(fp, frmLeft)
        Input(fp, PTiom) : Input(fp, ComMod)
        FileClose(fp)
        On Error GoTo 0
        ' The saved position is applied only after all four reads succeed; otherwise IoFrmTop and
        ' IoFrmLeft keep their default of 0.
        IoFrmTop = frmTop : IoFrmLeft = frmLeft
ExitSub:
        FileClose(fp)
        On Error GoTo 0

        Exit Sub
ErrEND:
        Call MsgBoxSnd("Open Disp Data Error!")
        FileClose(fp)
        On Error GoTo 0
        Resume ExitSub
    End Sub

    Sub frmUsbUVIOMainSave()
        Dim fp As Short

        ''. SaveData ini  ... 
        On Error GoTo ErrEND
        fp = FreeFile()
        FileOpen(fp, DirData & "UsbUVIO_Iom.ini", OpenMode.Output)
        WriteLine(fp, IoFrmTop, IoFrmLeft, PTiom, ComMod)
        FileClose(fp)
ExitSub:

        Exit Sub
ErrEND:
        PlaySound(ATNsound) : MsgBox("Open for Output Error!")
        FileClose(fp)
        Resume ExitSub
    End Sub


    '.........................................................
    Sub MsgBoxSnd(ByRef m As String)

        PlaySound(ATNsound) : MsgBox(m)
    End Sub
    '........................................................

    Sub PlaySound(ByRef n As Short)
        Dim m As String, i As Short


        m = ""
        Select Case n
            Case OKsound : m = "OKsound"
            Case NGsound : m = "NGsound"
            Case ATNsound : m = "ATNsound"
            Case ATNsound2 : m = "ATNsound2"
            Case BeepSnd : m = "BeepSnd"
            Case ClickSnd : m = "ClickSnd"
            Case ClickSnd2 : m = "ClickSnd2"
        End Select

        With frmUsbUVIOMain
            ' Codes above ClickSnd2 play nothing; flag 1 asks sndPlaySound to play asynchronously.
            If n <= ClickSnd2 Then
                i = sndPlaySound(DirData & m & ".wav", 1)
            End If
        End With

    End Sub

End Module
