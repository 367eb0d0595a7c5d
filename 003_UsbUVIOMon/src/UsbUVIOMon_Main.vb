''' <summary>
''' Starts the monitor program: loads settings from ..\Dat\ through frmUsbUVIOMainInit, places and
''' shows the window, then loops forever repainting lblConf from the two connection flags.
''' </summary>
Module UsbUVIOMon_Main

    ' Does for this program's form what UsbUVIO_Main.Main does for UsbUVIOIom's.
    Sub Main()
        DirData = "..\Dat\"
        Call frmUsbUVIOMainInit()
        frmUsbUVIOMain.Top = IoFrmTop : frmUsbUVIOMain.Left = IoFrmLeft
        frmUsbUVIOMain.Visible = True

        ' The loop never ends, so DoEvents is all that keeps the window answering input; Sleep(1)
        ' stops the loop from spinning a core.
        While 1
            System.Windows.Forms.Application.DoEvents()
            USB_UVIO_WB.Sleep(1)
            ' Comm On needs both conditions; any other ConFlg value, or a nonzero CloseF, shows
            ' Comm Off.
            If ConFlg = -1 And CloseF = 0 Then
                frmUsbUVIOMain.lblConf.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                frmUsbUVIOMain.lblConf.Text = spn + "Comm  On"
            Else
                frmUsbUVIOMain.lblConf.BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
                frmUsbUVIOMain.lblConf.Text = spn + "Comm Off"
            End If
        End While
    End Sub

End Module
