Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports Gold_EasyStart

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives the program a fresh folder of data beside its exe, builds Form1 as the program does, pumps
''' its events, answers its message boxes and serves its web addresses from the web stand-in.
''' </summary>
Public Module Harness
    Public ReadOnly Folder As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)
    ''' <summary>The web stand-in's root: aktual/verges.txt, Layout images.</summary>
    Public ReadOnly Web As String = Path.Combine(Path.GetTempPath(), "ges-web-" & Process.GetCurrentProcess().Id)
    ''' <summary>Texts of the message boxes shown since Fresh, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>How the next message boxes are answered.</summary>
    Public Answer As DialogResult = DialogResult.OK
    Private answering As Windows.Forms.Timer
    Private serving As Boolean

    ''' <summary>Deletes the program's data files; then writes the given name, content pairs.</summary>
    Public Sub Fresh(ParamArray files As String())
        For Each name As String In {"set.ini", "data7.ini", "stat9.ini", "statTemp.ini", "WebStats.html"}
            File.Delete(Path.Combine(Folder, name))
        Next
        For Each name As String In {"logoSec", "thumbnails", "shortcut", "Layout"}
            If Directory.Exists(Path.Combine(Folder, name)) Then Directory.Delete(Path.Combine(Folder, name), True)
        Next
        For i As Integer = 0 To files.Length - 1 Step 2
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(Folder, files(i))))
            File.WriteAllText(Path.Combine(Folder, files(i)), files(i + 1))
        Next
        Messages.Clear()
        Answer = DialogResult.OK
        Directory.CreateDirectory(Path.Combine(Web, "aktual"))
        File.WriteAllText(Path.Combine(Web, "aktual", "verges.txt"), "951")
    End Sub

    ''' <summary>
    ''' Fresh data of two sections: Alfa (a script, two pictures, a message) and Beta hra (a shortcut
    ''' to a script) in section 1, whose icon is logoSec/gesLogo150.png; Gama (its target missing) and
    ''' Delta (a shortcut to a missing target) in section 2.
    ''' </summary>
    Public Sub FreshItems(ParamArray files As String())
        Fresh(files)
        Dim pics As String = Path.Combine(Folder, "pics")
        Picture(Path.Combine(pics, "a1.png"), 300, 200)
        Picture(Path.Combine(pics, "a2.png"), 200, 300)
        Picture(Path.Combine(Folder, "logoSec", "gesLogo150.png"), 55, 55)
        Dim missing As String = Path.Combine(Folder, "targets", "chybí.sh")
        File.WriteAllText(Path.Combine(Folder, "data7.ini"), String.Join(vbLf, {
            "[AllItems]", "ai1=Alfa", "ai2=Beta hra", "ai3=Gama", "ai4=Delta",
            "[ItemsSection1]", "Item1=Alfa", "Item2=Beta hra",
            "[ItemsSection2]", "Item1=Gama", "Item2=Delta",
            "[SectionImages]", "si1=150", "[Global]", "Score=7",
            "[Alfa]", "Path=" & Script("alfa.sh"), "Image1=" & pics & "/a1.png", "Image2=" & pics & "/a2.png",
            "Description=První", "Label=Akce", "Message=Pozor", "Score=3", "TimePlay=125",
            "[Beta hra]", "Path=" & Shortcut(Path.Combine(Folder, "targets", "beta.lnk"), Script("beta.sh")), "Score=7",
            "[Gama]", "Path=" & missing,
            "[Delta]", "Path=" & Shortcut(Path.Combine(Folder, "targets", "delta.lnk"), missing)}))
    End Sub

    Public Sub Picture(file As String, width As Integer, height As Integer)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Using image As New Bitmap(width, height)
            Graphics.FromImage(image).Clear(Color.SteelBlue)
            image.Save(file, Imaging.ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>Starts the program's window as My.Application does and lets it load.</summary>
    Public Function Start() As Form1
        If Not serving Then
            serving = True
            Dim free As New Sockets.TcpListener(IPAddress.Loopback, 0)
            free.Start()
            Dim port As Integer = CType(free.LocalEndpoint, IPEndPoint).Port
            free.Stop()
            Dim server As New Thread(Sub() WebServer.Server.Serve(port, Web)) With {.IsBackground = True}
            server.Start()
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        End If
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        If answering IsNot Nothing Then answering.Dispose()
        answering = New Windows.Forms.Timer With {.Interval = 100}
        AddHandler answering.Tick, AddressOf AnswerBox
        answering.Start()
        Dim form As New Form1
        form.Show()
        Pump()
        Return form
    End Function

    ''' <summary>Starts the program and waits for its start-up activation check.</summary>
    Public Function StartChecked() As Form1
        Dim form As Form1 = Start()
        Assert.True(WaitFor(Function() form.aktivováno <> -1 AndAlso Not form.bgwAktualizace.IsBusy))
        Pump(300)
        Return form
    End Function

    Private Sub AnswerBox(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                Messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                box.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Pump(Optional ms As Integer = 100)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < until
    End Sub

    Public Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 15) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        While Not condition()
            If Now > until Then Return False
            Pump(50)
        End While
        Return True
    End Function

    ''' <summary>Clicks the control as the mouse does, also where it is hidden.</summary>
    Public Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Drops the file on the control as Mono's X11 drop hands it from a file manager.</summary>
    Public Sub Drop(control As Control, file As String)
        Dim data As New DataObject(DataFormats.FileDrop, New String() {file})
        data.SetData("FileName", file)
        data.SetData("FileNameW", file)
        Dim over As New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        Raise(control, "OnDragOver", over)
        If over.Effect <> DragDropEffects.None Then Raise(control, "OnDragDrop", New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, over.Effect))
    End Sub

    ''' <summary>Raises one of the control's events through its protected On... method.</summary>
    Public Sub Raise(control As Control, method As String, e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
        Pump()
    End Sub

    Public Function Ini(name As String, section As String, key As String) As String
        Return New workIni.IniReader(Path.Combine(Folder, name)).ReadString(section, key, Nothing)
    End Function

    ''' <summary>A shell script that exits at once, and a Windows shortcut (.lnk) to it.</summary>
    Public Function Script(name As String) As String
        Dim target As String = Path.Combine(Folder, "targets", name)
        Directory.CreateDirectory(Path.GetDirectoryName(target))
        File.WriteAllText(target, "#!/bin/sh" & vbLf & "exit 0" & vbLf)
        Process.Start("chmod", "+x """ & target & """").WaitForExit()
        Return target
    End Function

    Public Function Shortcut(lnk As String, target As String) As String
        Dim base As Byte() = Text.Encoding.UTF8.GetBytes(target & vbNullChar & vbNullChar)
        Dim data As New List(Of Byte)(BitConverter.GetBytes(&H4C))
        data.AddRange(New Byte(15) {})
        data.AddRange(BitConverter.GetBytes(2))
        data.AddRange(New Byte(&H4C - 25) {})
        For Each value As Integer In {&H1C + base.Length, &H1C, 1, 0, &H1C, 0, &H1C + base.Length - 1}
            data.AddRange(BitConverter.GetBytes(value))
        Next
        data.AddRange(base)
        File.WriteAllBytes(lnk, data.ToArray())
        Return lnk
    End Function
End Module
