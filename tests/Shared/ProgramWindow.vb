Imports System.IO
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs a Visual Basic program's Sub Main on a thread of its own, as the program runs, from a working
''' folder whose ..\Dat holds the given settings file, and runs the tests' code on that thread.
''' </summary>
Public Module ProgramWindow
    Public Const Spn As String = "               "
    Private window As Form

    Public Function Start(main As ThreadStart, settings As String) As Form
        If window Is Nothing Then
            Dim root As String = Path.Combine(Path.GetTempPath(), "uvio-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(Path.Combine(root, "Dat"))
            Directory.CreateDirectory(Path.Combine(root, "run"))
            File.WriteAllText(Path.Combine(root, "Dat", "UsbUVIO_Iom.ini"), settings)
            Environment.CurrentDirectory = Path.Combine(root, "run")
            Dim program As New Thread(main) With {.IsBackground = True}
            program.SetApartmentState(ApartmentState.STA)
            program.Start()
            Assert.True(WaitFor(Function() Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Visible AndAlso f.IsHandleCreated)))
            window = Application.OpenForms.Cast(Of Form)().First(Function(f) f.Visible)
            Thread.Sleep(200)
        End If
        Return window
    End Function

    Public Sub Run(action As Action)
        window.Invoke(action)
    End Sub

    Public Function Run(Of T)(func As Func(Of T)) As T
        Return CType(window.Invoke(func), T)
    End Function

    ' Polls the condition on the program's thread until it holds, for at most five seconds.
    Public Function WaitFor(condition As Func(Of Boolean)) As Boolean
        For i As Integer = 1 To 250
            If If(window Is Nothing, condition(), Run(condition)) Then Return True
            Thread.Sleep(20)
        Next
        Return False
    End Function

    ' Runs the action on the program's thread, closing each message box it shows; returns their texts.
    Public Function CloseMessageBoxes(action As Action) As List(Of String)
        Return Run(Function()
                       Dim texts As New List(Of String)
                       Using timer As New Windows.Forms.Timer With {.Interval = 50}
                           AddHandler timer.Tick,
                               Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
                           timer.Start()
                           action()
                       End Using
                       Return texts
                   End Function)
    End Function

    Public Sub MouseDown(label As Label, x As Integer, y As Integer)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(label, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    Public Function CallPrivate(target As Object, name As String, ParamArray args() As Object) As Object
        Try
            Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
        Catch e As TargetInvocationException
            Throw e.InnerException
        End Try
    End Function
End Module
