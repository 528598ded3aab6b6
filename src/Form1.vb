' Lists the shortcuts in both Start Menu folders, writes a visual-elements manifest next to the
' program a chosen shortcut points to, and can delete that manifest again. At load, each readable
' shortcut fills three combo boxes at a shared index: display name, shortcut path and resolved
' target. The apply and reset buttons use the first box's selected index to read the other two.
' Preset tiles and the hex text box feed one colour value. The toggle feeds an on/off flag, and
' apply joins both with text-box fragments into the manifest.
Imports Shell32
Imports MetroFramework
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System.Drawing
Imports Microsoft.Win32

Public Class Form1
    ''' <summary>
    ''' Holds "on" or "off" for the manifest. Load sets "on" and the toggle overwrites it, so apply
    ''' always writes one of the two.
    ''' </summary>
    Dim showName As String
    ''' <summary>
    ''' Walks the tree with an explicit stack, so depth costs no recursion. Subfolders are pushed
    ''' after their parent's files are taken, so they come out in reverse listing order. Any folder
    ''' that throws (missing, denied) is skipped along with everything under it. A missing starting
    ''' folder gives an empty list, not an error.
    ''' </summary>
    Shared Function GetFilesRecursive(ByVal initial As String) As List(Of String)
        ' This list stores the results.
        Dim result As New List(Of String)
        ' This stack stores the directories to process.
        Dim stack As New Stack(Of String)
        ' Add the initial directory
        stack.Push(initial)
        ' Continue processing for each stacked directory
        Do While (stack.Count > 0)
            ' Get top directory string
            Dim dir As String = stack.Pop
            Try
                ' Add all immediate file paths
                result.AddRange(Directory.GetFiles(dir, "*.lnk*"))
                ' Loop through all subdirectories and add them to the stack.
                Dim directoryName As String
                ' Pushed folders are only visited after this folder's files are already in the
                ' result.
                For Each directoryName In Directory.GetDirectories(dir)
                    stack.Push(directoryName)
                Next

            Catch ex As Exception
            End Try
        Loop
        ' Return the list
        Return result
    End Function


    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        MetroTabControl1.SelectedIndex = 0
        frgtxt.SelectedIndex = 1
        showName = "on"

        ' The all-users and the current user's Start Menu folders. The target is read before adding,
        ' so the three lists stay at one index; a shortcut whose target cannot be read is left out.
        Dim lnks As List(Of String) = GetFilesRecursive(Environ("ProgramData") + "\Microsoft\Windows\Start Menu")
        ' The per-user folder's shortcuts follow the all-users ones, so their combo indexes come
        ' after them.
        lnks.AddRange(GetFilesRecursive(Environ("AppData") + "\Microsoft\Windows\Start Menu"))
        For Each lnk As String In lnks
            Try
                Dim target As String = GetLnkTarget(lnk)
                MetroComboBox1.Items.Add(Path.GetFileNameWithoutExtension(lnk))
                MetroComboBox2.Items.Add(lnk)
                MetroComboBox3.Items.Add(target)
            Catch ex As Exception
            End Try
        Next

    End Sub

    Private Sub MetroButton1_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton1.Click
        Try
            ' Builds the path from the target's folder and base name. Example: target
            ' C:\Apps\Foo\foo.exe gives C:\Apps\Foo\foo.visualelementsmanifest.xml. With no
            ' selection, Items(-1) throws and the error box is shown.
            Dim manifest As String = Path.GetDirectoryName(MetroComboBox3.Items(MetroComboBox1.SelectedIndex)) + "\" + Path.GetFileNameWithoutExtension(MetroComboBox3.Items(MetroComboBox1.SelectedIndex)) + ".visualelementsmanifest.xml"
            If Not File.Exists(manifest) Then
                Using File.Create(manifest)
                End Using
            End If


            ' Six lines are written in this order. Each value is wrapped between a fragment box
            ' and arys; only the fifth line gets "/>" appended.
            Dim arrlin(5) As String
            arrlin(0) = ary1.Text
            arrlin(1) = ary2.Text
            arrlin(2) = ary3.Text + MetroTextBox1.Text + arys.Text
            ' showName is always "on" or "off".
            arrlin(3) = ary4.Text + showName + arys.Text

            ' The fifth line uses the item chosen in frgtxt, which load sets to index 1.
            arrlin(4) = ary5.Text + frgtxt.SelectedItem + arys.Text + "/>"
            arrlin(5) = ary6.Text
            ' This constructor replaces any existing content, so the file holds only these six
            ' lines.
            Dim sw As New StreamWriter(manifest)

            For i As Integer = 0 To 5 Step 1
                sw.WriteLine(arrlin(i))
            Next

            sw.Close()
            ' Once the manifest is closed, the shortcut's last-write time is set to the current
            ' time; reset does the same after deleting.
            File.SetLastWriteTime(MetroComboBox2.Items(MetroComboBox1.SelectedIndex), DateTime.UtcNow)

            MetroMessageBox.Show(Me, "Color Successfully Changed! Head to Start menu to see changes!", "Windows Tile Color Changer", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MetroMessageBox.Show(Me, "Error changing color for this application!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Resolves a .lnk through the Shell COM object: it opens the shortcut's folder as a namespace,
    ''' finds the item by file name and reads its link target. It throws if the item is not found or
    ''' not a shortcut, which is why load wraps each call.
    ''' </summary>
    Public Shared Function GetLnkTarget(lnkPath As String) As String
        Dim shl = New Shell32.Shell
        lnkPath = IO.Path.GetFullPath(lnkPath)
        Dim dir = shl.NameSpace(IO.Path.GetDirectoryName(lnkPath))
        Dim itm = dir.Items().Item(IO.Path.GetFileName(lnkPath))
        Dim lnk = DirectCast(itm.GetLink, Shell32.ShellLinkObject)
        Return lnk.Target.Path
    End Function


    Private Sub MetroComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MetroComboBox1.SelectedIndexChanged
        ' Shows the resolved target of the chosen shortcut, read by the shared index.
        MetroLabel6.Text = MetroComboBox3.Items(MetroComboBox1.SelectedIndex)
    End Sub

    Private Sub MetroTextBox1_Click(sender As System.Object, e As System.EventArgs) Handles MetroTextBox1.Click

    End Sub

    Private Sub MetroTextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles MetroTextBox1.TextChanged
        Try
            ' FromHtml accepts forms such as "#99b433" or a colour name. Partial or bad input
            ' throws and is ignored, so the preview keeps the last valid colour.
            MetroTile13.BackColor = ColorTranslator.FromHtml(MetroTextBox1.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MetroTile1_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile1.Click
        ' Setting the text raises TextChanged, which updates the preview tile; each preset below
        ' works the same way.
        MetroTextBox1.Text = "#99b433"
    End Sub

    Private Sub MetroTile2_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile2.Click
        MetroTextBox1.Text = "#00a300"
    End Sub

    Private Sub MetroTile3_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile3.Click
        MetroTextBox1.Text = "#9f00a7"
    End Sub

    Private Sub MetroTile4_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile4.Click
        MetroTextBox1.Text = "#ff0097"
    End Sub

    Private Sub MetroTile5_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile5.Click
        MetroTextBox1.Text = "#7e3878"
    End Sub

    Private Sub MetroTile6_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile6.Click
        MetroTextBox1.Text = "#1d1d1d"
    End Sub

    Private Sub MetroTile7_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile7.Click
        MetroTextBox1.Text = "#00aba9"
    End Sub

    Private Sub MetroTile8_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile8.Click
        MetroTextBox1.Text = "#eff4ff"
    End Sub

    Private Sub MetroTile9_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile9.Click
        MetroTextBox1.Text = "#2d89ef"
    End Sub

    Private Sub MetroTile10_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile10.Click
        MetroTextBox1.Text = "#ffc40d"
    End Sub

    Private Sub MetroTile11_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile11.Click
        MetroTextBox1.Text = "#da532c"
    End Sub

    Private Sub MetroTile12_Click(sender As System.Object, e As System.EventArgs) Handles MetroTile12.Click
        MetroTextBox1.Text = "#ee1111"
    End Sub

    Private Sub MetroToggle1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles MetroToggle1.CheckedChanged
        ' Only the toggle's state picks the flag.
        If MetroToggle1.Checked = True Then
            showName = "on"
        Else
            showName = "off"
        End If
    End Sub

    Private Sub MetroTabPage2_Click(sender As System.Object, e As System.EventArgs) Handles MetroTabPage2.Click

    End Sub

    Private Sub MetroButton2_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton2.Click
        Try
            Dim manifest As String = Path.GetDirectoryName(MetroComboBox3.Items(MetroComboBox1.SelectedIndex)) + "\" + Path.GetFileNameWithoutExtension(MetroComboBox3.Items(MetroComboBox1.SelectedIndex)) + ".visualelementsmanifest.xml"
            ' Without an existing manifest nothing happens and no message is shown.
            If File.Exists(manifest) Then
                File.Delete(manifest)
                ' Stamped only after a real deletion, using the same index as the manifest path.
                File.SetLastWriteTime(MetroComboBox2.Items(MetroComboBox1.SelectedIndex), DateTime.UtcNow)
                MetroMessageBox.Show(Me, "Changes set to Default! Head to Start menu to see changes!", "Windows Tile Color Changer", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch ex As Exception
            MetroMessageBox.Show(Me, "Error changing color for this application!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        ' Opens a web page with the system's default handler.
        Process.Start("http://www.tilepublisher.example")
    End Sub

    Private Sub MetroLabel7_Click(sender As System.Object, e As System.EventArgs) Handles MetroLabel7.Click
        Process.Start("http://www.facebook.com/sample.author")
    End Sub
End Class
