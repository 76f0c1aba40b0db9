' The program's jobs, run through its own forms in a working folder of the test's, as the program
' is started from one: data\ for the files, chasen\ holding stubs/chasen.
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own folder with a random name under the temp directory, so files left by
    ''' one test never reach another.
    ''' </summary>
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form1 As WindowsApplication200.Form1

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(work, "data"))
        Directory.CreateDirectory(Path.Combine(work, "chasen"))
        ' The stub is found four levels above the test's output folder and copied to
        ' chasen\chasen.exe inside the working folder.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/chasen/chasen.exe"), Path.Combine(work, "chasen", "chasen.exe"))
        ' The current directory must point at the working folder before Form1 is built, just as
        ' the program is started from one holding data\ and chasen\.
        Directory.SetCurrentDirectory(work)
        form1 = New WindowsApplication200.Form1()
        form1.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because each Close removes its form from OpenForms, and
        ' changing that collection while looping over it would throw.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        ' The current directory is moved out of the working folder first; while it stays current,
        ' deleting the folder can fail.
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(work, True)
    End Sub

    Private Function DataFile(name As String) As String
        Return Path.Combine(work, "data", name)
    End Function

    Private Sub Click(form As Form, button As String)
        ' The button is looked up by name among the form's top-level controls only, and the cast
        ' throws if no control has that name.
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    ' Clicks the map button and answers its confirmation as a user would, from the dialog's own loop.
    Private Sub MakeMap(answer As DialogResult, ParamArray lines() As String)
        ' Button4 is clicked before Button2, so the data set is built from data.txt before the map
        ' is made.
        File.WriteAllLines(DataFile("data.txt"), lines)
        Click(form1, "Button4")
        ' The timer's Tick keeps running while the modal dialog pumps messages inside Button2's
        ' click. Every 100 ms it looks for a modal form and sets its DialogResult, which closes
        ' that dialog. Stopping first means only one answer is given. If no dialog opens, Button2
        ' simply returns.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal Then timer.Stop() : f.DialogResult = answer : Return
                                   Next
                               End Sub
        timer.Start()
        Click(form1, "Button2")
        timer.Dispose()
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsFourButtons()
        ' The My.MyApplication type is created through its non-public constructor, and
        ' OnCreateMainForm is called, to get the form the program would start with without running
        ' it.
        Dim app = Activator.CreateInstance(GetType(WindowsApplication200.Form1).Assembly.GetType("WindowsApplication200.My.MyApplication"), True)
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As Form = app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        Assert.IsType(Of WindowsApplication200.Form1)(main)
        main.Show()
        Assert.Equal("CS_MSOM DT", main.Text)
        ' The button texts are sorted ordinally, so the order of the controls on the form does not
        ' matter.
        Assert.Equal({"データセット", "データフォルダ", "自己組織化マップ作成", "自己組織化マップ表示"},
                     main.Controls.OfType(Of Button)().Select(Function(b) b.Text).OrderBy(Function(t) t, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub DataSetTurnsTabsIntoCommasAndDropsQuotesAndSpaces()
        ' The first text mixes a half-width comma, doubled quotes and a full-width space. The
        ' expected output keeps the comma as full-width "，" and drops the quotes and spaces.
        File.WriteAllLines(DataFile("data.txt"), {"山田" & vbTab & "太郎" & vbTab & "今日は、""良い""　天気,です。", "鈴木" & vbTab & "花子" & vbTab & "私は 学生です。"})
        Click(form1, "Button4")
        Assert.Equal({"山田,太郎,今日は、良い天気，です。", "鈴木,花子,私は学生です。"}, File.ReadAllLines(DataFile("data1.txt")))
        Assert.True(form1.Controls("Label2").Visible)
    End Sub

    <Fact>
    Public Sub MapPutsEveryEntryInExactlyOneCell()
        MakeMap(DialogResult.Yes, "山田" & vbTab & "太郎" & vbTab & "今日は良い天気です。",
                "鈴木" & vbTab & "花子" & vbTab & "私は学生です。",
                "佐藤" & vbTab & "一郎" & vbTab & "猫が庭で眠る。")
        Dim names = File.ReadAllLines(DataFile("xnamae.txt"))
        Dim entries = File.ReadAllLines(DataFile("xbun.txt"))
        ' Each file holds 225 lines, one per cell of a 15 by 15 grid, the rows that the display
        ' test checks.
        Assert.Equal(225, names.Length)
        Assert.Equal(225, entries.Length)
        For Each entry In {"山田太郎:今日は良い天気です。", "鈴木花子:私は学生です。", "佐藤一郎:猫が庭で眠る。"}
            ' Assert.Single returns the only index whose line holds the entry, and it fails if the
            ' entry is in no cell or in several.
            Dim cell = Assert.Single(Enumerable.Range(0, 225).Where(Function(i) entries(i).Contains(entry)))
            ' The first two characters are the family name, and the cell's name line must start
            ' with it.
            Assert.StartsWith(entry.Substring(0, 2), names(cell))
        Next
        Assert.True(form1.Controls("Label1").Visible)
    End Sub

    <Fact>
    Public Sub MapMadeTwiceInOneSessionHoldsEveryEntryOnce()
        Dim data = {"山田" & vbTab & "太郎" & vbTab & "今日は良い天気です。", "鈴木" & vbTab & "花子" & vbTab & "私は学生です。"}
        MakeMap(DialogResult.Yes, data)
        MakeMap(DialogResult.Yes, data)
        Dim map = File.ReadAllText(DataFile("xbun.txt"))
        For Each entry In {"山田太郎:今日は良い天気です。", "鈴木花子:私は学生です。"}
            ' Split gives exactly two parts only when the entry occurs once.
            Assert.Equal(2, Split(map, entry).Length)
        Next
    End Sub

    ' The data set takes up to 100 lines; the map holds them all, its training rate never below zero.
    <Fact>
    Public Sub MapOfAHundredEntriesHoldsEveryEntryOnce()
        MakeMap(DialogResult.Yes, Enumerable.Range(1, 100).Select(Function(i) "名" & i & vbTab & "太郎" & vbTab & If(i Mod 2 = 0, "猫が庭で眠る。", "今日は良い天気です。")).ToArray())
        Dim map = File.ReadAllText(DataFile("xbun.txt"))
        For i = 1 To 100
            Assert.Equal(2, Split(map, "名" & i & "太郎:").Length)
        Next
        ' prFA is read by reflection as a Single, and the test checks only that it is not
        ' negative.
        Assert.True(CSng(GetType(WindowsApplication200.Form1).GetField("prFA", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form1)) >= 0)
    End Sub

    <Fact>
    Public Sub MapAnsweredNoWritesNothing()
        MakeMap(DialogResult.No, "山田" & vbTab & "太郎" & vbTab & "今日は良い天気です。")
        ' After a No answer, neither condata.txt nor xnamae.txt may exist.
        Assert.False(File.Exists(DataFile("condata.txt")))
        Assert.False(File.Exists(DataFile("xnamae.txt")))
        Assert.False(form1.Controls("Label1").Visible)
    End Sub

    <Fact>
    Public Sub ParticlesAndMarksMakeNoWordsSoSuchTextsShareACell()
        MakeMap(DialogResult.Yes, "山田" & vbTab & "太郎" & vbTab & "今日は良い天気です。",
                "鈴木" & vbTab & "花子" & vbTab & "私は学生です。",
                "佐藤" & vbTab & "一郎" & vbTab & "今日、良い天気です")
        Assert.Contains("山田／佐藤", File.ReadAllLines(DataFile("xnamae.txt")))
        Assert.Contains("山田太郎:今日は良い天気です。／／　佐藤一郎:今日、良い天気です", File.ReadAllLines(DataFile("xbun.txt")))
    End Sub

    <Fact>
    Public Sub DisplayShowsNamesOnTheirCellsInGridOrderAndEntriesOnClick()
        ' Unset elements stay Nothing and are written as empty lines, so both files still have 225
        ' lines.
        Dim names(224), entries(224) As String
        ' Button18 is the third cell of the second row and Button225 the last cell, while Button17
        ' beside them stays blank.
        For Each n In {18, 113, 225}
            names(n - 1) = "名" & n
            entries(n - 1) = "名" & n & "太郎:文" & n & "／／　次" & n
        Next
        File.WriteAllLines(DataFile("xnamae.txt"), names)
        File.WriteAllLines(DataFile("xbun.txt"), entries)
        Click(form1, "Button1")
        Dim form2 = Application.OpenForms("Form2")
        For Each n In {18, 113, 225}
            Assert.Equal("名" & n, form2.Controls("Button" & n).Text)
            Click(form2, "Button" & n)
            Assert.Equal(entries(n - 1), form2.Controls("TextBox1").Text)
        Next
        Assert.Equal("", form2.Controls("Button17").Text)
        For n = 1 To 224
            Dim cell = form2.Controls("Button" & n), nextCell = form2.Controls("Button" & (n + 1))
            ' Every 15th button ends a row, so for n = 15, Button16 must sit lower. Every other
            ' next button must lie to the right on the same row.
            If n Mod 15 = 0 Then Assert.True(cell.Top < nextCell.Top, cell.Name) Else Assert.True(cell.Left < nextCell.Left AndAlso cell.Top = nextCell.Top, cell.Name)
        Next
    End Sub
End Class
