Imports System.Drawing
Imports System.IO
Imports System.Text
Imports System.Xml

''' <summary>
''' Each test gets a fresh instance, so the constructor builds the temporary Start Menus and Dispose
''' deletes them again around every test.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ' A temporary Start Menu for all users and one for the current user, with shortcuts that
    ' point at programs in a folder beside them.
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Holds the empty one.exe and two.exe that the shortcuts point at.
    ''' </summary>
    Private ReadOnly apps As String = Path.Combine(root, "apps")
    Private ReadOnly appOne As String = Path.Combine(root, "all", "Microsoft", "Windows", "Start Menu", "Programs", "App One.lnk")
    ''' <summary>
    ''' Sits in a Tools subfolder under the current user's Programs, so the listing must also reach
    ''' shortcuts nested below Programs.
    ''' </summary>
    Private ReadOnly appTwo As String = Path.Combine(root, "user", "Microsoft", "Windows", "Start Menu", "Programs", "Tools", "App Two.lnk")
    ''' <summary>
    ''' The manifest is expected beside the target, named after its file name without the extension:
    ''' "one" from one.exe.
    ''' </summary>
    Private ReadOnly manifestOne As String = Path.Combine(apps, "one.visualelementsmanifest.xml")
    ''' <summary>
    ''' Shortcut times are set to this fixed past instant, so any later write time shows that the
    ''' form touched the shortcut.
    ''' </summary>
    Private ReadOnly longAgo As New DateTime(2000, 1, 1, 0, 0, 0, DateTimeKind.Utc)

    Public Sub New()
        Directory.CreateDirectory(apps)
        File.WriteAllText(Path.Combine(apps, "one.exe"), "")
        File.WriteAllText(Path.Combine(apps, "two.exe"), "")
        WriteLnk(appOne, Path.Combine(apps, "one.exe"))
        WriteLnk(appTwo, Path.Combine(apps, "two.exe"))
        ' A shortcut whose target cannot be read.
        File.WriteAllText(Path.Combine(Path.GetDirectoryName(appOne), "Broken.lnk"), "not a shortcut")
        ' These set the variables for the whole test process, and the listing test expects exactly
        ' App One and App Two from the two roots.
        Environment.SetEnvironmentVariable("ProgramData", Path.Combine(root, "all"))
        Environment.SetEnvironmentVariable("AppData", Path.Combine(root, "user"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Recursive, so it also removes any manifest a test wrote beside the targets.
        Directory.Delete(root, True)
    End Sub

    ' Writes a shortcut in the Shell Link format: the 76-byte header with HasLinkInfo, and a
    ' LinkInfo whose LocalBasePath and CommonPathSuffix together make the target.
    Private Shared Sub WriteLnk(lnkPath As String, target As String)
        ' The base path ends in a separator and each string in a NUL, so the shortcut reader joins
        ' them as "…apps" + separator + "one.exe" and stops each string at its NUL.
        Dim basePath As Byte() = Encoding.Default.GetBytes(Path.GetDirectoryName(target) + Path.DirectorySeparatorChar + Chr(0))
        Dim suffix As Byte() = Encoding.Default.GetBytes(Path.GetFileName(target) + Chr(0))
        Directory.CreateDirectory(Path.GetDirectoryName(lnkPath))
        Using w As New BinaryWriter(File.Create(lnkPath))
            ' The header size comes first; the reader rejects a file whose first 4 bytes are not
            ' 76.
            w.Write(76)
            w.Write(New Guid("00021401-0000-0000-C000-000000000046").ToByteArray())
            ' LinkFlags 2 sets only HasLinkInfo, so there is no ID list and the LinkInfo starts
            ' right at offset 76.
            w.Write(2)
            ' 4 + 16 + 4 bytes are written so far, so these 52 zero bytes complete the 76-byte
            ' header.
            w.Write(New Byte(51) {})
            ' Size, header size, VolumeIDAndLocalBasePath, then the offsets of VolumeID,
            ' LocalBasePath, CommonNetworkRelativeLink and CommonPathSuffix.
            For Each value As Integer In {28 + basePath.Length + suffix.Length, 28, 1, 0, 28, 0, 28 + basePath.Length}
                ' Seven 4-byte values make a 28-byte LinkInfo header, so the base path starts at
                ' 28 and the suffix right after it: a 20-byte base path puts the suffix at 48.
                w.Write(value)
            Next
            w.Write(basePath)
            w.Write(suffix)
        End Using
    End Sub

    ' Form1 shown as the program shows it, on the colour tab, with the application picked.
    Private Shared Function OpenColorTab(Optional application As String = Nothing) As Form1
        Dim form As New Form1
        ' Showing the form creates its handle, so setting the selections below raises the form's
        ' change events.
        form.Show()
        ' Index 1 is the second of the three tabs.
        form.MetroTabControl1.SelectedIndex = 1
        ' The default Nothing leaves no application picked.
        form.MetroComboBox1.SelectedItem = application
        Return form
    End Function

    ' Clicks the button and closes the box it shows; gives the box's caption, or Nothing.
    Private Shared Function ClickAndCloseBox(button As Button) As String
        Dim caption As String = Nothing
        ' A Windows Forms timer ticks on the UI thread while the box's modal loop runs, so it can
        ' close the box that PerformClick is waiting on.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms
                                           ' Only the first open form other than Form1 is recorded
                                           ' and closed on each tick.
                                           If Not TypeOf open Is Form1 Then caption = open.Text : open.Close() : Exit For
                                       Next
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        ' If the click showed no box, PerformClick has already returned and the timer is disposed,
        ' so the caption stays Nothing.
        Return caption
    End Function

    <Fact>
    Public Sub StartOpensOnTheFirstTabWithLightTextAndTheNameShown()
        Using form As New Form1
            form.Show()
            Assert.Equal(3, form.MetroTabControl1.TabPages.Count)
            Assert.Equal(0, form.MetroTabControl1.SelectedIndex)
            Assert.Equal("light", form.frgtxt.SelectedItem)
            Assert.True(form.MetroToggle1.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ListHoldsEveryReadableShortcutAndPickShowsItsTarget()
        Using form = OpenColorTab()
            Dim expected As New Dictionary(Of String, String()) From {
                {"App One", {appOne, Path.Combine(apps, "one.exe")}},
                {"App Two", {appTwo, Path.Combine(apps, "two.exe")}}}
            ' Both sides are sorted because the list order is not fixed; Broken.lnk must not
            ' appear.
            Assert.Equal(expected.Keys.OrderBy(Function(name) name), form.MetroComboBox1.Items.Cast(Of String).OrderBy(Function(name) name))
            For i As Integer = 0 To form.MetroComboBox1.Items.Count - 1
                Dim shortcut As String() = expected(form.MetroComboBox1.Items(i))
                ' MetroComboBox2 and MetroComboBox3 run parallel to MetroComboBox1 by index;
                ' backslashes are turned into this platform's separator before comparing.
                Assert.Equal(shortcut(0), form.MetroComboBox2.Items(i).Replace("\"c, Path.DirectorySeparatorChar))
                Assert.Equal(shortcut(1), form.MetroComboBox3.Items(i))
                form.MetroComboBox1.SelectedIndex = i
                Assert.Equal(shortcut(1), form.MetroLabel6.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TilePutsItsColorInTheBoxAndTextThatIsNoColorLeavesThePreview()
        Using form = OpenColorTab()
            form.MetroTile9.PerformClick()
            Assert.Equal("#2d89ef", form.MetroTextBox1.Text)
            ' #2d89ef is 45, 137, 239 in decimal: 0x2d = 45, 0x89 = 137, 0xef = 239.
            Assert.Equal(Color.FromArgb(45, 137, 239).ToArgb(), form.MetroTile13.BackColor.ToArgb())
            ' 'g' is not a hex digit, so the preview must keep the last valid colour.
            form.MetroTextBox1.Text = "#2d89eg"
            Assert.Equal(Color.FromArgb(45, 137, 239).ToArgb(), form.MetroTile13.BackColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub ApplyWritesTheManifestBesideTheTargetAndTouchesTheShortcut()
        Using form = OpenColorTab("App One")
            form.MetroTextBox1.Text = "#7e3878"
            ' An unchecked toggle must come out as "off" in ShowNameOnSquare150x150Logo.
            form.MetroToggle1.Checked = False
            form.frgtxt.SelectedItem = "dark"
            ' Set just before the click, so only Apply can move the time forward.
            File.SetLastWriteTimeUtc(appOne, longAgo)
            Assert.Equal("Windows Tile Color Changer", ClickAndCloseBox(form.MetroButton1))
            Dim manifest As New XmlDocument
            manifest.Load(manifestOne)
            Dim visualElements As XmlElement = manifest.DocumentElement("VisualElements")
            Assert.Equal("#7e3878", visualElements.GetAttribute("BackgroundColor"))
            Assert.Equal("off", visualElements.GetAttribute("ShowNameOnSquare150x150Logo"))
            Assert.Equal("dark", visualElements.GetAttribute("ForegroundText"))
            Assert.True(File.GetLastWriteTimeUtc(appOne) > longAgo)
        End Using
    End Sub

    <Fact>
    Public Sub ApplyWithNothingPickedShowsTheErrorBoxAndWritesNothing()
        Using form = OpenColorTab()
            ' With no application picked, the box is captioned "Error" instead of with the
            ' program's name.
            Assert.Equal("Error", ClickAndCloseBox(form.MetroButton1))
            Assert.Empty(Directory.GetFiles(apps, "*.xml"))
        End Using
    End Sub

    <Fact>
    Public Sub ResetDeletesTheManifestAndTouchesTheShortcutAndWithoutOneDoesNothing()
        Using form = OpenColorTab("App One")
            ' A manifest is written first so that Reset has one to delete.
            File.WriteAllText(manifestOne, "<Application/>")
            File.SetLastWriteTimeUtc(appOne, longAgo)
            Assert.Equal("Windows Tile Color Changer", ClickAndCloseBox(form.MetroButton2))
            Assert.False(File.Exists(manifestOne))
            Assert.True(File.GetLastWriteTimeUtc(appOne) > longAgo)
            File.SetLastWriteTimeUtc(appOne, longAgo)
            ' Without a manifest, Reset shows no box and leaves the shortcut's time exactly as it
            ' was set.
            Assert.Null(ClickAndCloseBox(form.MetroButton2))
            Assert.Equal(longAgo, File.GetLastWriteTimeUtc(appOne))
        End Using
    End Sub

End Class
