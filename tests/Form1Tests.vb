''' <summary>
''' Each test makes the main window as the program starts it, shows it and presses its controls, with
''' the application-data folder (XDG_CONFIG_HOME under Mono) and the working folder pointed at a
''' temporary folder of its own. Release jars are placed beside the program, not in the working folder.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Bin As String = Path.Combine(Folder, ".minecraft", "bin")
    Private ReadOnly Client As String = Path.Combine(Bin, "minecraft.jar")
    Private ReadOnly Program As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)

    Public Sub New()
        Directory.CreateDirectory(Bin)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
        For Each jar In Directory.GetFiles(Program, "mc*.jar")
            File.Delete(jar)
        Next
    End Sub

    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(form As Form1, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub StartShowsTheReleasesWithVersion131Checked()
        Using form = Shown()
            Assert.Equal("Minecraft Version Changer v18.0 by tinkerbyte", form.Text)
            Dim choices = Find(Of FlowLayoutPanel)(form, "FlowLayoutPanel1").Controls.OfType(Of RadioButton)()
            Assert.Equal(23, choices.Count())
            Assert.Equal("Version 1.3.1", choices.Single(Function(c) c.Checked).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChangeCopiesTheChosenReleaseOverTheClientAndCloses()
        File.WriteAllText(Client, "old")
        File.WriteAllText(Path.Combine(Program, "mc1.1_02.jar"), "1.1_02")
        File.WriteAllText(Path.Combine(Program, "mc1.3.1.f.jar"), "1.3.1")
        Dim form = Shown()
        Find(Of RadioButton)(form, "RB1_1_02").Checked = True
        Find(Of Button)(form, "Bchange").PerformClick()
        Assert.True(form.IsDisposed)
        Assert.Equal("1.1_02", File.ReadAllText(Client))
        ' With no client file there yet, the default choice is copied all the same.
        File.Delete(Client)
        Find(Of Button)(Shown(), "Bchange").PerformClick()
        Assert.Equal("1.3.1", File.ReadAllText(Client))
        ' With the chosen release missing, the client file is put back as it was.
        Using missing = Shown()
            Find(Of RadioButton)(missing, "RB1_2_02").Checked = True
            Assert.Throws(Of FileNotFoundException)(Sub() Find(Of Button)(missing, "Bchange").PerformClick())
        End Using
        Assert.Equal({Client}, Directory.GetFiles(Bin))
        Assert.Equal("1.3.1", File.ReadAllText(Client))
    End Sub

    <Fact>
    Public Sub UpdateDeletesTheVersionMarkersOnlyAndCloses()
        File.WriteAllText(Path.Combine(Bin, "version"), "1")
        File.WriteAllText(Path.Combine(Bin, "md5s"), "2")
        File.WriteAllText(Client, "old")
        Dim form = Shown()
        Find(Of Button)(form, "Bupdate").PerformClick()
        Assert.True(form.IsDisposed)
        Assert.Equal({Client}, Directory.GetFiles(Bin))
        ' With neither marker there it only closes.
        form = Shown()
        Find(Of Button)(form, "Bupdate").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AbortClosesAndChangesNoFile()
        File.WriteAllText(Path.Combine(Bin, "version"), "1")
        File.WriteAllText(Client, "old")
        File.WriteAllText(Path.Combine(Program, "mc1.3.1.f.jar"), "1.3.1")
        Dim form = Shown()
        Find(Of Button)(form, "Babort").PerformClick()
        Assert.True(form.IsDisposed)
        Assert.Equal("1", File.ReadAllText(Path.Combine(Bin, "version")))
        Assert.Equal("old", File.ReadAllText(Client))
    End Sub

    <Fact>
    Public Sub LinkHandsTheAddressToTheShell()
        ' Mono's shell runs a program found under the address's own name, here a browser stand-in
        ' that records what it was asked to open.
        Dim browser = Path.Combine(Folder, "http:", "mcswap.example")
        Dim record = Path.Combine(Folder, "opened")
        Directory.CreateDirectory(Path.GetDirectoryName(browser))
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$0"" > " & record & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Using form = Shown()
            Dim link = Find(Of LinkLabel)(form, "LinkLabel1")
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        End Using
        For i = 1 To 50
            If File.Exists(record) AndAlso File.ReadAllText(record) <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal(Path.Combine(Folder, "http://mcswap.example"), File.ReadAllText(record).Trim())
    End Sub
End Class
