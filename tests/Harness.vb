Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.Reflection
Imports System.Threading.Tasks
Imports Xunit
Imports ZXing

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the job tests share: the programs' forms reached as the designer and the handlers leave them,
''' modal dialogs answered as a user would, the programs run as processes, and ZXing.Net as the reader.
''' </summary>
Public Module Harness

    Private Const Everything As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly

    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Worker As Threading.Thread = StartWorker()

    Private Function StartWorker() As Threading.Thread
        Dim thread As New Threading.Thread(Sub()
                                               For Each work As Action In Harness.Work.GetConsumingEnumerable()
                                                   work()
                                               Next
                                           End Sub) With {.IsBackground = True}
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    ''' <summary>
    ''' Runs a test's use of WinForms on the one thread that makes every form and control: Mono's
    ''' clipboard only answers the thread that first used WinForms.
    ''' </summary>
    Public Sub OnUi(ByVal action As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Using done As New Threading.ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             action()
                         Catch ex As Exception
                             failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>A control, field or property of a form, looked up through its base classes.</summary>
    Public Function Part(ByVal target As Object, ByVal name As String) As Object
        Dim type As Type = target.GetType()
        Do While type IsNot Nothing
            Dim field As FieldInfo = type.GetField(name, Everything)
            If field IsNot Nothing Then Return field.GetValue(target)
            Dim prop As PropertyInfo = type.GetProperty(name, Everything)
            If prop IsNot Nothing Then Return prop.GetValue(target, Nothing)
            type = type.BaseType
        Loop
        Throw New MissingMemberException(target.GetType().Name, name)
    End Function

    Public Sub SetPart(ByVal target As Object, ByVal name As String, ByVal value As Object)
        Dim type As Type = target.GetType()
        Do While type IsNot Nothing
            Dim field As FieldInfo = type.GetField(name, Everything)
            If field IsNot Nothing Then
                field.SetValue(target, value)
                Return
            End If
            type = type.BaseType
        Loop
        Throw New MissingMemberException(target.GetType().Name, name)
    End Sub

    ''' <summary>Calls a method of the form, private ones of its base classes included.</summary>
    Public Function Invoke(ByVal target As Object, ByVal name As String, ParamArray args As Object()) As Object
        Dim type As Type = target.GetType()
        Do While type IsNot Nothing
            Dim method As MethodInfo = type.GetMethods(Everything).FirstOrDefault(Function(m) m.Name = name AndAlso m.GetParameters().Length = args.Length)
            If method IsNot Nothing Then
                Try
                    Return method.Invoke(target, args)
                Catch ex As TargetInvocationException
                    Throw ex.InnerException
                End Try
            End If
            type = type.BaseType
        Loop
        Throw New MissingMethodException(target.GetType().Name, name)
    End Function

    ''' <summary>Calls a control's event handler as a click would.</summary>
    Public Sub Click(ByVal form As Form, ByVal handler As String)
        Invoke(form, handler, form, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs an action while answering the modal dialog it shows: answer gets the dialog's form
    ''' (a common dialog's, a message box's or the program's own) and closes it.
    ''' </summary>
    Public Sub Answering(ByVal answer As Action(Of Form), ByVal action As Action)
        Dim seen As Boolean = False
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                       If dialog Is Nothing OrElse seen Then Return
                                       seen = True
                                       timer.Stop()
                                       answer(dialog)
                                   End Sub
            timer.Start()
            action()
        End Using
        Assert.True(seen, "no dialog was shown")
    End Sub

    ''' <summary>The controls of a dialog's form, nested ones included.</summary>
    Public Function Controls(Of T As Control)(ByVal parent As Control) As List(Of T)
        Dim found As New List(Of T)
        For Each child As Control In parent.Controls
            If TypeOf child Is T Then found.Add(CType(child, T))
            found.AddRange(Controls(Of T)(child))
        Next
        Return found
    End Function

    ''' <summary>Answers a file dialog: types the name and presses its Save or Open button.</summary>
    Public Function FileName(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   Controls(Of ComboBox)(dialog).First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   Controls(Of Button)(dialog).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>Answers a dialog with OK after setting what the user would choose in it.</summary>
    Public Function Choosing(ByVal choose As Action) As Action(Of Form)
        Return Sub(dialog)
                   choose()
                   dialog.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>A message box's title and text, read as it shows.</summary>
    Public Function Message(ByVal dialog As Form) As String
        Dim text As String = dialog.Text & ": " & CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog))
        dialog.Close()
        Return text
    End Function

    ''' <summary>
    ''' The text ZXing.Net reads from an image laid on white; a metafile is played at four times its size.
    ''' </summary>
    Public Function Read(ByVal image As Image, ByVal format As BarcodeFormat) As String
        Dim scale As Integer = If(TypeOf image Is Metafile, 4, 1)
        Dim picture As New Bitmap(image.Width * scale, image.Height * scale)
        Using g As Graphics = Graphics.FromImage(picture)
            g.Clear(Color.White)
            g.DrawImage(image, 0, 0, picture.Width, picture.Height)
        End Using
        Dim result As Result = Decoded(picture, format)
        Return If(result Is Nothing, Nothing, result.Text)
    End Function

    ''' <summary>What ZXing.Net reads from a picture, with its metadata; Nothing where it reads none.</summary>
    Public Function Decoded(ByVal picture As Bitmap, ByVal format As BarcodeFormat) As Result
        Dim reader As New BarcodeReader With {.Options = New Common.DecodingOptions With {
            .PossibleFormats = {format}, .TryHarder = True, .PureBarcode = format = BarcodeFormat.MAXICODE}}
        Return reader.Decode(picture)
    End Function

    Public Function Read(ByVal file As String, ByVal format As BarcodeFormat) As String
        Using image As Image = Image.FromFile(file)
            Return Read(image, format)
        End Using
    End Function

    ''' <summary>
    ''' What another program reads from the clipboard under a target name, through xclip, from
    ''' where the signature stands less offset: Mono hands out a serialized copy.
    ''' </summary>
    Public Function Clipped(ByVal target As String, ByVal signature As String, ByVal offset As Integer) As Byte()
        Dim start As New ProcessStartInfo("xclip", "-selection clipboard -o -t " & target) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using process As Process = Process.Start(start), bytes As New MemoryStream
            Dim copying As Task = process.StandardOutput.BaseStream.CopyToAsync(bytes)
            Dim waited As Stopwatch = Stopwatch.StartNew()
            Do Until process.HasExited OrElse waited.ElapsedMilliseconds > 20000
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
            copying.Wait()
            Dim data As Byte() = bytes.ToArray()
            Dim at As Integer = Text.Encoding.GetEncoding(28591).GetString(data).IndexOf(signature) - offset
            Return data.Skip(at).ToArray()
        End Using
    End Function

    ''' <summary>A new empty folder.</summary>
    Public Function Folder() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "barcode-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(path)
        Return path
    End Function

    ''' <summary>
    ''' Starts a program as its user does, with Mono in a folder, with a HOME of its own that keeps its
    ''' registry apart.
    ''' </summary>
    Public Function Launch(ByVal program As String, ByVal arguments As String, ByVal workFolder As String, ByVal home As String) As Process
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, program) & """ " & arguments) With {
            .WorkingDirectory = workFolder, .UseShellExecute = False}
        start.EnvironmentVariables("HOME") = home
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(start)
    End Function

    ''' <summary>Runs a program to its end and returns its exit code.</summary>
    Public Function Run(ByVal program As String, ByVal arguments As String, ByVal workFolder As String, ByVal home As String) As Integer
        Using process As Process = Launch(program, arguments, workFolder, home)
            If Not process.WaitForExit(90000) Then process.Kill()
            Return process.ExitCode
        End Using
    End Function

    ''' <summary>Repeats what a user does, a second apart, until done or 30 s pass; says whether done.</summary>
    Public Function Retrying(ByVal done As Func(Of Boolean), ByVal act As Action) As Boolean
        Dim waited As Stopwatch = Stopwatch.StartNew()
        Do Until done()
            If waited.ElapsedMilliseconds > 30000 Then Return False
            act()
            Threading.Thread.Sleep(1000)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs xdotool on the tests' display and returns what it prints; it waits 30 s at most. A search
    ''' that a window closing under it ends with an X error is run again.
    ''' </summary>
    Public Function XDoTool(ByVal arguments As String) As String
        Dim start As New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Do
            Using process As Process = Process.Start(start)
                Dim output As Task(Of String) = process.StandardOutput.ReadToEndAsync()
                Dim errors As Task(Of String) = process.StandardError.ReadToEndAsync()
                If Not process.WaitForExit(30000) Then process.Kill()
                If Not (arguments.StartsWith("search ") AndAlso errors.Result.Contains("X Error")) Then Return output.Result.Trim()
            End Using
        Loop
    End Function

End Module

''' <summary>
''' Takes the page that a print job draws, at 300 DPI on white, where a printer would get it.
''' </summary>
Public Class PageCapture
    Inherits PrintController

    Public Page As Bitmap

    Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
        Page = New Bitmap(e.PageBounds.Width * 3, e.PageBounds.Height * 3)
        Page.SetResolution(300, 300)
        Dim g As Graphics = Graphics.FromImage(Page)
        g.Clear(Color.White)
        Return g
    End Function
End Class
