'The editor's jobs, run through Form1's default instance as the program starts it.
Public Class EditorTests
    Implements IDisposable

    ''' <summary>
    ''' Folder the program reads and writes its .ccx data in; the save test reads its results back
    ''' from here.
    ''' </summary>
    Private ReadOnly dataDir As String = MM3_Monster_Editor.My.MyProject.Application.Info.DirectoryPath
    Private ReadOnly stubDir As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stubs")
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' Enabled on creation, so it ticks whenever the message loop runs.
    ''' </summary>
    Private WithEvents closer As New Timer With {.Interval = 50, .Enabled = True}

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test starts from fresh copies of every
    ''' stub, overwriting whatever an earlier save wrote.
    ''' </summary>
    Public Sub New()
        For Each f In Directory.GetFiles(stubDir, "*.ccx")
            File.Copy(f, Path.Combine(dataDir, Path.GetFileName(f)), True)
        Next
    End Sub

    Private ReadOnly Property Editor As Form1
        Get
            Return MM3_Monster_Editor.My.MyProject.Forms.Form1
        End Get
    End Property

    'Closes each message box that opens and keeps its text.
    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        ' ToList takes a snapshot, because closing a form while walking OpenForms would change the
        ' collection. Message boxes are recognised only by a non-public instance field named
        ' msgbox_text, and other forms stay open.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            Dim text = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing Then
                messages.Add(text.GetValue(f))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs the message loop until done is true or ten seconds pass. A timeout returns quietly and
    ''' leaves the caller's asserts to fail.
    ''' </summary>
    Private Sub Pump(ByVal done As Func(Of Boolean))
        Dim until = Now.AddSeconds(10)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Reads an unmodified stub by its id, not the copy in dataDir that a save may have changed.
    ''' </summary>
    Private Function Stub(ByVal fileId As String) As Byte()
        Return File.ReadAllBytes(Path.Combine(stubDir, "d_" & fileId & ".ccx"))
    End Function

    Private Sub Choose(ByVal monster As Integer)
        Editor.editMonster.SelectedIndex = monster
    End Sub

    ''' <summary>
    ''' Moving focus into the field and then back to the monster list raises the field's Leave
    ''' event, which runs whatever range check the editor attaches there.
    ''' </summary>
    Private Sub Leave(ByVal field As Control, ByVal text As String)
        field.Text = text
        Editor.ActiveControl = field
        Editor.ActiveControl = Editor.editMonster
    End Sub

    ''' <summary>
    ''' Disposing every open form makes the next test's Editor access start with a new Form1.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            f.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub StartListsMonstersAndShowsFirstFromFiles()
        Editor.Show()
        Assert.True(Editor.Visible)
        Assert.Equal(90, Editor.editMonster.Items.Count)
        Assert.Equal("ID #0- Vampire Bat", Editor.editMonster.Items(0))
        Assert.Equal("ID #89- Cult Leader", Editor.editMonster.Items(89))
        Assert.Equal(0, Editor.editMonster.SelectedIndex)
        ' Monster 0's values sit at offset 0 of each stub: two bytes for HP, four for experience,
        ' and one for AC and for each list index.
        Assert.Equal(BitConverter.ToUInt16(Stub("55574"), 0).ToString, Editor.monsHP.Text)
        Assert.Equal(BitConverter.ToUInt32(Stub("22898"), 0).ToString, Editor.monsExp.Text)
        Assert.Equal(Stub("63557")(0).ToString, Editor.monsAC.Text)
        Assert.Equal(CInt(Stub("28336")(0)), Editor.monsDmgT.SelectedIndex)
        Assert.Equal(CInt(Stub("36912")(0)), Editor.monsAttP.SelectedIndex)
        Assert.Equal(CInt(Stub("44647")(0)), Editor.monsSpec.SelectedIndex)
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub PickingAMonsterShowsItAndKeepsWhatWasTyped()
        Editor.Show()
        Choose(5)
        ' Each value has a fixed width per monster, so monster 5 is found at 5*2=10 for HP, at
        ' 5*4=20 for gold, and at byte 5 for monsHitB.
        Assert.Equal(BitConverter.ToUInt16(Stub("55574"), 10).ToString, Editor.monsHP.Text)
        Assert.Equal(BitConverter.ToUInt32(Stub("36402"), 20).ToString, Editor.monsGold.Text)
        Assert.Equal(Stub("3220")(5).ToString, Editor.monsHitB.Text)
        ' Edits that were never saved must survive switching to another monster and coming back.
        Editor.monsHP.Text = "1234"
        Editor.monsSpec.SelectedIndex = 16
        Choose(6)
        Assert.Equal(BitConverter.ToUInt16(Stub("55574"), 12).ToString, Editor.monsHP.Text)
        Choose(5)
        Assert.Equal("1234", Editor.monsHP.Text)
        Assert.Equal(16, Editor.monsSpec.SelectedIndex)
    End Sub

    <Fact>
    Public Sub LeavingAFieldBringsItsTextIntoRange()
        Editor.Show()
        ' The test expects AC held to 0–255 and HP to 0–65535, negatives and non-numbers set to 0,
        ' and exponent text such as 9e99 parsed and then clamped.
        Leave(Editor.monsAC, "300")
        Assert.Equal("255", Editor.monsAC.Text)
        Leave(Editor.monsTrea, "-5")
        Assert.Equal("0", Editor.monsTrea.Text)
        Leave(Editor.MonsRang, "abc")
        Assert.Equal("0", Editor.MonsRang.Text)
        Leave(Editor.monsHP, "70000")
        Assert.Equal("65535", Editor.monsHP.Text)
        Leave(Editor.monsGems, "-1")
        Assert.Equal("0", Editor.monsGems.Text)
        Leave(Editor.monsHP, "9e99")
        Assert.Equal("65535", Editor.monsHP.Text)
        ' Experience and gold cap at 2147483647, even when the typed value, such as 3e9, would fit
        ' in four unsigned bytes.
        Leave(Editor.monsExp, "999999999")
        Assert.Equal("999999999", Editor.monsExp.Text)
        Leave(Editor.monsGold, "-3")
        Assert.Equal("0", Editor.monsGold.Text)
        Leave(Editor.monsGold, "3e9")
        Assert.Equal("2147483647", Editor.monsGold.Text)
        Leave(Editor.monsExp, "1e19")
        Assert.Equal("2147483647", Editor.monsExp.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesEachValueAtItsMonstersPlace()
        Editor.Show()
        Choose(3)
        Editor.monsHP.Text = "513"
        Editor.monsExp.Text = "16909060"
        Editor.monsAC.Text = "7"
        Editor.monsDmgT.SelectedIndex = 6
        Editor.Button1.PerformClick()
        ' Saving shows exactly one message, with vbCr before the sandbox folder path.
        Assert.Equal({"Monster data saved in " & vbCr & Editor.sandboxDir & "."}, messages)
        Dim expected As New Dictionary(Of String, Byte())
        For Each f In Directory.GetFiles(stubDir, "*.ccx")
            expected(Path.GetFileName(f)) = File.ReadAllBytes(f)
        Next
        ' Monster 3 was edited, so 513 = 0x0201 is stored little-endian as 1, 2 at offset 3*2=6.
        expected("d_55574.ccx")(6) = 1 : expected("d_55574.ccx")(7) = 2
        ' 16909060 = 0x01020304, stored as 4, 3, 2, 1 at offset 3*4=12.
        Array.Copy(New Byte() {4, 3, 2, 1}, 0, expected("d_22898.ccx"), 12, 4)
        ' Single-byte fields land at offset 3, and every other stub must stay unchanged byte for
        ' byte.
        expected("d_63557.ccx")(3) = 7
        expected("d_28336.ccx")(3) = 6
        For Each pair In expected
            Assert.Equal(pair.Value, File.ReadAllBytes(Path.Combine(dataDir, pair.Key)))
        Next
    End Sub

    <Fact>
    Public Sub AboutOpensAndOkReturnsToTheEditor()
        Editor.Show()
        Editor.Button2.PerformClick()
        Dim about = MM3_Monster_Editor.My.MyProject.Forms.AboutBox1
        Assert.True(about.Visible)
        Assert.Contains(MM3_Monster_Editor.My.MyProject.Application.Info.Version.ToString, about.LabelVersion.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
        Assert.True(Editor.Visible)
        ' Closing the About box during a normal run leaves Timer2 off.
        Assert.False(Editor.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub StartWithoutDataFilesShowsErrorThenAboutThenEnds()
        ' Without data files, the editor shows the error, hides itself and opens the About box,
        ' which becomes visible only as messages are pumped.
        For Each f In Directory.GetFiles(dataDir, "*.ccx")
            File.Delete(f)
        Next
        Editor.Show()
        Assert.Single(messages)
        Assert.StartsWith("The editor could not find the monster files needed.", messages(0))
        Dim about = MM3_Monster_Editor.My.MyProject.Forms.AboutBox1
        Pump(Function() about.Visible)
        Assert.False(Editor.Visible)
        Assert.True(about.Visible)
        Assert.False(Editor.Timer2.Enabled)
        about.OKButton.PerformClick()
        ' OK enables Timer2 only on this path, and the test switches it off again so it cannot
        ' fire afterwards.
        Assert.True(Editor.Timer2.Enabled)
        Editor.Timer2.Enabled = False
    End Sub
End Class
