Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' prXM has bounds 0 to 20 in both dimensions, so it holds 21 by 21 cells. Load fills only
    ''' indices 1 to 15 and the handlers read only those, so row and column 0 and 16 to 20 stay
    ''' Nothing. A grid of up to 20 by 20 would still fit without redeclaring the array.
    ''' </summary>
    Dim prXM(20, 20) As String

    ''' <summary>
    ''' Load must finish before any click is useful, because the handlers only read prXM and never
    ''' touch the files themselves.
    ''' </summary>
    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The map is read from the data folder in the order Form1 saved it, C outer and D inner.
        Dim mypath As String = System.IO.Directory.GetCurrentDirectory
        ' Load fills the form in two passes with the same nested loops, so line k of each file
        ' lands on the same position. ButtonK gets line k of xnamae.txt as its caption and shows
        ' line k of xbun.txt when clicked. For k = 17, C = 2 and D = 2, which gives Button17 and
        ' prXM(2, 2). The path comes from the current working directory, not the executable's
        ' folder, so the data folder must sit under the directory the process started in.
        FileOpen(1, mypath + "\data\xnamae.txt", OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        ' C is the row and the outer loop, so all fifteen lines of one row are read before the
        ' next row starts. Swapping the two loops would transpose the captions against the
        ' handlers.
        For C = 1 To 15
            For D = 1 To 15
                ' The index (C - 1) * 15 + D is the inverse of the handler formula: C = 3, D = 4
                ' gives 34, and Button34 reads prXM(3, 4). Controls looks the name up only among
                ' the form's direct children, so each button must sit directly on the form with
                ' exactly that Name, or no control is found and setting Text fails. LineInput
                ' returns the next line without its terminator and raises an error if the file
                ' ends before 225 lines.
                Controls("Button" & ((C - 1) * 15 + D)).Text = LineInput(1)
            Next
        Next
        ' File number 1 has to be closed here because the next FileOpen reuses the same number,
        ' and opening a number that is still in use raises an error.
        FileClose(1)

        FileOpen(1, mypath + "\data\xbun.txt", OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        For C = 1 To 15
            For D = 1 To 15
                prXM(C, D) = LineInput(1)
            Next
        Next
        ' After this close no file stays open. Later changes to xbun.txt are not seen until the
        ' form loads again, because the handlers work only on the array in memory.
        FileClose(1)
    End Sub

#Region "Map cell buttons"


    ''' <summary>
    ''' Each handler in this region copies one cell of prXM into TextBox1. The cell depends only on
    ''' the button number n: row = (n - 1) \ 15 + 1 and column = (n - 1) Mod 15 + 1. For example,
    ''' Button1 gives (1, 1), Button15 gives (1, 15) and Button16 gives (2, 1). Both indices start
    ''' at 1 and the column never goes above 15. When a button is renumbered or added, its handler
    ''' must keep to this formula, or it will show another entry.
    ''' </summary>
    Protected Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This replaces the whole box text rather than appending to it, so only the last pressed
        ' entry stays visible.
        TextBox1.Text = prXM(1, 1)
    End Sub
    Protected Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = prXM(1, 2)

    End Sub
    ''' <summary>
    ''' Button3 reads column 3 of row 1, which is the third line of xbun.txt, and its caption is the
    ''' third line of xnamae.txt.
    ''' </summary>
    Protected Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox1.Text = prXM(1, 3)

    End Sub

    Protected Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox1.Text = prXM(1, 4)

    End Sub

    ''' <summary>
    ''' Button5: (5 - 1) \ 15 = 0, so the row is 1, and (5 - 1) Mod 15 + 1 = 5.
    ''' </summary>
    Protected Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox1.Text = prXM(1, 5)

    End Sub

    Protected Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TextBox1.Text = prXM(1, 6)

    End Sub

    ''' <summary>
    ''' For n = 7 the \ operator truncates 6 / 15 to 0, which gives row 1.
    ''' </summary>
    Protected Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TextBox1.Text = prXM(1, 7)

    End Sub

    Protected Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox1.Text = prXM(1, 8)

    End Sub

    Protected Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        TextBox1.Text = prXM(1, 9)

    End Sub

    Protected Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        TextBox1.Text = prXM(1, 10)

    End Sub

    ''' <summary>
    ''' Button11: (11 - 1) Mod 15 + 1 = 11, so within row 1 the column equals the button number.
    ''' </summary>
    Protected Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        TextBox1.Text = prXM(1, 11)

    End Sub

    Protected Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TextBox1.Text = prXM(1, 12)

    End Sub

    ''' <summary>
    ''' Row 1 is the only row where column and button number are equal. From row 2 on, the column is
    ''' n minus 15 times (row - 1).
    ''' </summary>
    Protected Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TextBox1.Text = prXM(1, 13)

    End Sub

    Protected Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        TextBox1.Text = prXM(1, 14)

    End Sub

    Protected Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        TextBox1.Text = prXM(1, 15)


    End Sub

    ''' <summary>
    ''' Row 2 starts here. With n = 16, (16 - 1) \ 15 + 1 = 2 and (16 - 1) Mod 15 + 1 = 1. Each row
    ''' takes fifteen consecutive button numbers.
    ''' </summary>
    Protected Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        TextBox1.Text = prXM(2, 1)

    End Sub

    ''' <summary>
    ''' Button17 reads prXM(2, 2): 16 \ 15 = 1 and 16 Mod 15 = 1, each plus 1.
    ''' </summary>
    Protected Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TextBox1.Text = prXM(2, 2)

    End Sub

    Protected Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        TextBox1.Text = prXM(2, 3)

    End Sub

    Protected Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        TextBox1.Text = prXM(2, 4)

    End Sub

    Protected Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Button20: 19 \ 15 + 1 = 2 and 19 Mod 15 + 1 = 5.
        TextBox1.Text = prXM(2, 5)

    End Sub

    Protected Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        TextBox1.Text = prXM(2, 6)

    End Sub

    ''' <summary>
    ''' Button22: 21 \ 15 + 1 = 2 and 21 Mod 15 + 1 = 7.
    ''' </summary>
    Protected Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        TextBox1.Text = prXM(2, 7)

    End Sub

    Protected Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        TextBox1.Text = prXM(2, 8)

    End Sub

    Protected Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        TextBox1.Text = prXM(2, 9)

    End Sub

    ''' <summary>
    ''' Button25 reads column 25 - 15 = 10, the same column as Button10 one row higher.
    ''' </summary>
    Protected Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        TextBox1.Text = prXM(2, 10)

    End Sub

    Protected Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        TextBox1.Text = prXM(2, 11)

    End Sub

    Protected Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        TextBox1.Text = prXM(2, 12)

    End Sub

    ''' <summary>
    ''' Button28: 27 Mod 15 + 1 = 13 in row 2.
    ''' </summary>
    Protected Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        TextBox1.Text = prXM(2, 13)

    End Sub

    Protected Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        TextBox1.Text = prXM(2, 14)

    End Sub

    Protected Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' Button30 closes row 2. Here (30 - 1) \ 15 + 1 = 2 and (30 - 1) Mod 15 + 1 = 15, so 15 is
        ' the highest column any button reads.
        TextBox1.Text = prXM(2, 15)


    End Sub

    ''' <summary>
    ''' Row 3 covers Button31 to Button45.
    ''' </summary>
    Protected Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        TextBox1.Text = prXM(3, 1)

    End Sub

    Protected Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        TextBox1.Text = prXM(3, 2)

    End Sub

    Protected Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        TextBox1.Text = prXM(3, 3)

    End Sub

    Protected Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        TextBox1.Text = prXM(3, 4)

    End Sub

    Protected Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        TextBox1.Text = prXM(3, 5)

    End Sub

    Protected Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        TextBox1.Text = prXM(3, 6)

    End Sub

    ''' <summary>
    ''' Button37: 36 \ 15 + 1 = 3 and 36 Mod 15 + 1 = 7. Load's index (3 - 1) * 15 + 7 = 37 names
    ''' the same button, so its caption and entry match.
    ''' </summary>
    Protected Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        TextBox1.Text = prXM(3, 7)

    End Sub

    Protected Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        TextBox1.Text = prXM(3, 8)

    End Sub

    Protected Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        TextBox1.Text = prXM(3, 9)

    End Sub

    Protected Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        TextBox1.Text = prXM(3, 10)

    End Sub

    Protected Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        TextBox1.Text = prXM(3, 11)

    End Sub

    Protected Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        TextBox1.Text = prXM(3, 12)

    End Sub

    Protected Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        TextBox1.Text = prXM(3, 13)

    End Sub

    Protected Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        TextBox1.Text = prXM(3, 14)

    End Sub

    ''' <summary>
    ''' Button45 closes row 3: 44 \ 15 + 1 = 3 and 44 Mod 15 + 1 = 15.
    ''' </summary>
    Protected Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        TextBox1.Text = prXM(3, 15)

    End Sub

    ''' <summary>
    ''' Row 4 covers Button46 to Button60.
    ''' </summary>
    Protected Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' Button46: 45 \ 15 + 1 = 4 and 45 Mod 15 + 1 = 1. Every number of the form 15k + 1 starts
        ' row k + 1 at column 1.
        TextBox1.Text = prXM(4, 1)

    End Sub

    Protected Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        TextBox1.Text = prXM(4, 2)

    End Sub

    Protected Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        TextBox1.Text = prXM(4, 3)

    End Sub

    Protected Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        TextBox1.Text = prXM(4, 4)

    End Sub

    Protected Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' Button50: 49 \ 15 + 1 = 4 and 49 Mod 15 + 1 = 5.
        TextBox1.Text = prXM(4, 5)

    End Sub

    Protected Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        TextBox1.Text = prXM(4, 6)

    End Sub

    Protected Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ' Button52: 51 \ 15 + 1 = 4 and 51 Mod 15 + 1 = 7.
        TextBox1.Text = prXM(4, 7)

    End Sub

    ''' <summary>
    ''' Each handler binds itself through Handles, which needs the button to be
    ''' declared WithEvents in this class. For n = 53, (53 - 1) \ 15 + 1 = 4 and (53 - 1) Mod 15 + 1
    ''' = 8. If the clause is removed, the click no longer reaches this method.
    ''' </summary>
    Protected Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        TextBox1.Text = prXM(4, 8)

    End Sub

    Protected Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        TextBox1.Text = prXM(4, 9)

    End Sub

    Protected Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' Button55: 54 \ 15 + 1 = 4 and 54 Mod 15 + 1 = 10.
        TextBox1.Text = prXM(4, 10)

    End Sub

    Protected Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        TextBox1.Text = prXM(4, 11)

    End Sub

    Protected Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        TextBox1.Text = prXM(4, 12)

    End Sub

    Protected Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        ' Button58 is in row 4, column 58 - 45 = 13.
        TextBox1.Text = prXM(4, 13)

    End Sub

    Protected Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        TextBox1.Text = prXM(4, 14)

    End Sub

    Protected Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ' Button60 closes row 4: (60 - 1) \ 15 + 1 = 4 and (60 - 1) Mod 15 + 1 = 15.
        TextBox1.Text = prXM(4, 15)

    End Sub

    ''' <summary>
    ''' Row 5 covers Button61 to Button75.
    ''' </summary>
    Protected Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        TextBox1.Text = prXM(5, 1)

    End Sub

    Protected Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        TextBox1.Text = prXM(5, 2)

    End Sub

    Protected Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        TextBox1.Text = prXM(5, 3)

    End Sub

    Protected Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        TextBox1.Text = prXM(5, 4)

    End Sub

    Protected Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        ' Button65: 64 Mod 15 + 1 = 5, so it reads the diagonal cell (5, 5).
        TextBox1.Text = prXM(5, 5)

    End Sub

    Protected Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        TextBox1.Text = prXM(5, 6)

    End Sub

    Protected Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        TextBox1.Text = prXM(5, 7)

    End Sub

    Protected Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        TextBox1.Text = prXM(5, 8)

    End Sub

    Protected Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        ' Button69 reads (5, 9), because 69 - 60 = 9.
        TextBox1.Text = prXM(5, 9)

    End Sub

    Protected Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        TextBox1.Text = prXM(5, 10)

    End Sub

    Protected Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        TextBox1.Text = prXM(5, 11)

    End Sub

    Protected Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        TextBox1.Text = prXM(5, 12)

    End Sub

    Protected Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        TextBox1.Text = prXM(5, 13)

    End Sub

    Protected Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        TextBox1.Text = prXM(5, 14)

    End Sub

    Protected Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        TextBox1.Text = prXM(5, 15)

    End Sub

    ''' <summary>
    ''' Row 6 covers Button76 to Button90.
    ''' </summary>
    Protected Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        ' Button76: 75 \ 15 + 1 = 6 and 75 Mod 15 + 1 = 1.
        TextBox1.Text = prXM(6, 1)

    End Sub

    Protected Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        TextBox1.Text = prXM(6, 2)

    End Sub

    Protected Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        TextBox1.Text = prXM(6, 3)

    End Sub

    Protected Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        TextBox1.Text = prXM(6, 4)

    End Sub

    Protected Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        ' Button80: 79 \ 15 + 1 = 6 and 79 Mod 15 + 1 = 5.
        TextBox1.Text = prXM(6, 5)

    End Sub

    Protected Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        ' Button81 is the diagonal of row 6: 80 Mod 15 + 1 = 6.
        TextBox1.Text = prXM(6, 6)

    End Sub

    Protected Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        TextBox1.Text = prXM(6, 7)

    End Sub

    Protected Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        TextBox1.Text = prXM(6, 8)

    End Sub

    Protected Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        TextBox1.Text = prXM(6, 9)

    End Sub

    Protected Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        ' Button85: 84 \ 15 + 1 = 6 and 84 Mod 15 + 1 = 10.
        TextBox1.Text = prXM(6, 10)

    End Sub

    Protected Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        TextBox1.Text = prXM(6, 11)

    End Sub

    Protected Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        TextBox1.Text = prXM(6, 12)

    End Sub

    Protected Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        TextBox1.Text = prXM(6, 13)

    End Sub

    Protected Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        TextBox1.Text = prXM(6, 14)

    End Sub

    Protected Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        TextBox1.Text = prXM(6, 15)


    End Sub

    ''' <summary>
    ''' Row 7 covers Button91 to Button105. For n = 91, (91 - 1) \ 15 + 1 = 7 and (91 - 1) Mod 15 +
    ''' 1 = 1.
    ''' </summary>
    Protected Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        TextBox1.Text = prXM(7, 1)

    End Sub

    Protected Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        TextBox1.Text = prXM(7, 2)

    End Sub

    Protected Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        TextBox1.Text = prXM(7, 3)

    End Sub

    Protected Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        TextBox1.Text = prXM(7, 4)

    End Sub

    Protected Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        TextBox1.Text = prXM(7, 5)

    End Sub

    Protected Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        TextBox1.Text = prXM(7, 6)

    End Sub

    Protected Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        ' Button97: 96 \ 15 + 1 = 7 and 96 Mod 15 + 1 = 7, a diagonal cell.
        TextBox1.Text = prXM(7, 7)

    End Sub

    Protected Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        TextBox1.Text = prXM(7, 8)

    End Sub

    Protected Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        TextBox1.Text = prXM(7, 9)

    End Sub

    Protected Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        ' Button100: 99 \ 15 + 1 = 7 and 99 Mod 15 + 1 = 10. The three-digit number changes
        ' nothing, since Load builds the name "Button100" by plain string concatenation.
        TextBox1.Text = prXM(7, 10)

    End Sub

    Protected Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        TextBox1.Text = prXM(7, 11)

    End Sub

    Protected Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        TextBox1.Text = prXM(7, 12)

    End Sub

    Protected Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        TextBox1.Text = prXM(7, 13)

    End Sub

    Protected Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        TextBox1.Text = prXM(7, 14)

    End Sub

    Protected Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        ' Button105: 104 \ 15 + 1 = 7 and 104 Mod 15 + 1 = 15.
        TextBox1.Text = prXM(7, 15)

    End Sub

    ''' <summary>
    ''' Row 8 covers Button106 to Button120.
    ''' </summary>
    Protected Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        TextBox1.Text = prXM(8, 1)

    End Sub

    Protected Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        TextBox1.Text = prXM(8, 2)

    End Sub

    Protected Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        TextBox1.Text = prXM(8, 3)

    End Sub

    Protected Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        TextBox1.Text = prXM(8, 4)

    End Sub

    Protected Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        ' Button110: 109 \ 15 + 1 = 8 and 109 Mod 15 + 1 = 5.
        TextBox1.Text = prXM(8, 5)

    End Sub

    Protected Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        TextBox1.Text = prXM(8, 6)

    End Sub

    Protected Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        TextBox1.Text = prXM(8, 7)

    End Sub

    Protected Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        ' Button113 reads (8, 8), because 112 Mod 15 + 1 = 8.
        TextBox1.Text = prXM(8, 8)

    End Sub

    Protected Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        TextBox1.Text = prXM(8, 9)

    End Sub

    Protected Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        TextBox1.Text = prXM(8, 10)

    End Sub

    Protected Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        TextBox1.Text = prXM(8, 11)

    End Sub

    Protected Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        TextBox1.Text = prXM(8, 12)

    End Sub

    Protected Sub Button118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click
        TextBox1.Text = prXM(8, 13)

    End Sub

    Protected Sub Button119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click
        TextBox1.Text = prXM(8, 14)

    End Sub

    Protected Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        ' Button120: 119 \ 15 + 1 = 8 and 119 Mod 15 + 1 = 15.
        TextBox1.Text = prXM(8, 15)

    End Sub

    ''' <summary>
    ''' Row 9 covers Button121 to Button135.
    ''' </summary>
    Protected Sub Button121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button121.Click
        ' Button121: 120 \ 15 + 1 = 9 and 120 Mod 15 + 1 = 1.
        TextBox1.Text = prXM(9, 1)

    End Sub

    Protected Sub Button122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button122.Click
        TextBox1.Text = prXM(9, 2)

    End Sub

    Protected Sub Button123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button123.Click
        TextBox1.Text = prXM(9, 3)

    End Sub

    Protected Sub Button124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button124.Click
        TextBox1.Text = prXM(9, 4)

    End Sub

    Protected Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        TextBox1.Text = prXM(9, 5)

    End Sub

    Protected Sub Button126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button126.Click
        TextBox1.Text = prXM(9, 6)

    End Sub

    Protected Sub Button127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button127.Click
        TextBox1.Text = prXM(9, 7)

    End Sub

    Protected Sub Button128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button128.Click
        TextBox1.Text = prXM(9, 8)

    End Sub

    Protected Sub Button129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button129.Click
        TextBox1.Text = prXM(9, 9)

    End Sub

    Protected Sub Button130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button130.Click
        ' Button130: 129 \ 15 + 1 = 9 and 129 Mod 15 + 1 = 10.
        TextBox1.Text = prXM(9, 10)

    End Sub

    Protected Sub Button131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button131.Click
        TextBox1.Text = prXM(9, 11)

    End Sub

    Protected Sub Button132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button132.Click
        TextBox1.Text = prXM(9, 12)

    End Sub

    Protected Sub Button133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button133.Click
        TextBox1.Text = prXM(9, 13)

    End Sub

    Protected Sub Button134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button134.Click
        TextBox1.Text = prXM(9, 14)

    End Sub

    Protected Sub Button135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button135.Click
        ' Button135: 134 \ 15 + 1 = 9 and 134 Mod 15 + 1 = 15.
        TextBox1.Text = prXM(9, 15)

    End Sub

    ''' <summary>
    ''' Row 10 covers Button136 to Button150. For n = 145, (145 - 1) \ 15 + 1 = 10 and (145 - 1) Mod
    ''' 15 + 1 = 10, which is why it reads the diagonal cell.
    ''' </summary>
    Protected Sub Button136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button136.Click
        ' Button136: 135 \ 15 + 1 = 10 and 135 Mod 15 + 1 = 1.
        TextBox1.Text = prXM(10, 1)

    End Sub

    Protected Sub Button137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button137.Click
        TextBox1.Text = prXM(10, 2)

    End Sub

    Protected Sub Button138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button138.Click
        TextBox1.Text = prXM(10, 3)

    End Sub

    Protected Sub Button139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button139.Click
        TextBox1.Text = prXM(10, 4)

    End Sub

    Protected Sub Button140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button140.Click
        TextBox1.Text = prXM(10, 5)

    End Sub

    Protected Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button141.Click
        TextBox1.Text = prXM(10, 6)

    End Sub

    Protected Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button142.Click
        TextBox1.Text = prXM(10, 7)

    End Sub

    Protected Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button143.Click
        TextBox1.Text = prXM(10, 8)

    End Sub

    Protected Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        TextBox1.Text = prXM(10, 9)

    End Sub

    Protected Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button145.Click
        TextBox1.Text = prXM(10, 10)

    End Sub

    Protected Sub Button146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button146.Click
        TextBox1.Text = prXM(10, 11)

    End Sub

    Protected Sub Button147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button147.Click
        TextBox1.Text = prXM(10, 12)

    End Sub

    Protected Sub Button148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button148.Click
        TextBox1.Text = prXM(10, 13)

    End Sub

    Protected Sub Button149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button149.Click
        TextBox1.Text = prXM(10, 14)

    End Sub

    Protected Sub Button150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button150.Click
        TextBox1.Text = prXM(10, 15)

    End Sub

    ''' <summary>
    ''' Row 11 covers Button151 to Button165.
    ''' </summary>
    Protected Sub Button151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button151.Click
        ' Button151: 150 \ 15 + 1 = 11 and 150 Mod 15 + 1 = 1.
        TextBox1.Text = prXM(11, 1)

    End Sub

    Protected Sub Button152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button152.Click
        TextBox1.Text = prXM(11, 2)

    End Sub

    Protected Sub Button153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button153.Click
        TextBox1.Text = prXM(11, 3)

    End Sub

    Protected Sub Button154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button154.Click
        TextBox1.Text = prXM(11, 4)

    End Sub

    Protected Sub Button155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button155.Click
        ' Button155: 154 \ 15 + 1 = 11 and 154 Mod 15 + 1 = 5.
        TextBox1.Text = prXM(11, 5)

    End Sub

    Protected Sub Button156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button156.Click
        TextBox1.Text = prXM(11, 6)

    End Sub

    Protected Sub Button157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button157.Click
        TextBox1.Text = prXM(11, 7)

    End Sub

    Protected Sub Button158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button158.Click
        TextBox1.Text = prXM(11, 8)

    End Sub

    Protected Sub Button159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button159.Click
        TextBox1.Text = prXM(11, 9)

    End Sub

    Protected Sub Button160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button160.Click
        TextBox1.Text = prXM(11, 10)

    End Sub

    Protected Sub Button161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button161.Click
        ' Button161: 160 Mod 15 + 1 = 11, so it reads the diagonal cell (11, 11).
        TextBox1.Text = prXM(11, 11)

    End Sub

    Protected Sub Button162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button162.Click
        TextBox1.Text = prXM(11, 12)

    End Sub

    Protected Sub Button163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button163.Click
        TextBox1.Text = prXM(11, 13)

    End Sub

    Protected Sub Button164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button164.Click
        TextBox1.Text = prXM(11, 14)

    End Sub

    Protected Sub Button165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button165.Click
        ' Button165 closes row 11, because 164 Mod 15 + 1 = 15.
        TextBox1.Text = prXM(11, 15)


    End Sub

    ''' <summary>
    ''' Row 12 covers Button166 to Button180.
    ''' </summary>
    Protected Sub Button166_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button166.Click
        TextBox1.Text = prXM(12, 1)


    End Sub

    Protected Sub Button167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button167.Click
        TextBox1.Text = prXM(12, 2)


    End Sub

    Protected Sub Button168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button168.Click
        TextBox1.Text = prXM(12, 3)


    End Sub

    Protected Sub Button169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button169.Click
        TextBox1.Text = prXM(12, 4)


    End Sub

    Protected Sub Button170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button170.Click
        TextBox1.Text = prXM(12, 5)


    End Sub

    Protected Sub Button171_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button171.Click
        ' Button171: 170 \ 15 + 1 = 12 and 170 Mod 15 + 1 = 6.
        TextBox1.Text = prXM(12, 6)


    End Sub

    Protected Sub Button172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button172.Click
        TextBox1.Text = prXM(12, 7)


    End Sub

    Protected Sub Button173_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button173.Click
        TextBox1.Text = prXM(12, 8)


    End Sub

    Protected Sub Button174_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button174.Click
        TextBox1.Text = prXM(12, 9)


    End Sub

    Protected Sub Button175_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button175.Click
        TextBox1.Text = prXM(12, 10)


    End Sub

    Protected Sub Button176_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button176.Click
        TextBox1.Text = prXM(12, 11)


    End Sub

    Protected Sub Button177_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button177.Click
        ' Button177 reads (12, 12), because 176 Mod 15 + 1 = 12.
        TextBox1.Text = prXM(12, 12)


    End Sub

    Protected Sub Button178_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button178.Click
        TextBox1.Text = prXM(12, 13)


    End Sub

    Protected Sub Button179_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button179.Click
        TextBox1.Text = prXM(12, 14)


    End Sub

    Protected Sub Button180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button180.Click
        ' Button180: 179 \ 15 + 1 = 12 and 179 Mod 15 + 1 = 15.
        TextBox1.Text = prXM(12, 15)


    End Sub

    ''' <summary>
    ''' Row 13 covers Button181 to Button195.
    ''' </summary>
    Protected Sub Button181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button181.Click
        ' Button181: 180 \ 15 + 1 = 13 and 180 Mod 15 + 1 = 1.
        TextBox1.Text = prXM(13, 1)


    End Sub

    Protected Sub Button182_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button182.Click
        TextBox1.Text = prXM(13, 2)


    End Sub

    Protected Sub Button183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button183.Click
        TextBox1.Text = prXM(13, 3)


    End Sub

    Protected Sub Button184_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button184.Click
        TextBox1.Text = prXM(13, 4)


    End Sub

    Protected Sub Button185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button185.Click
        TextBox1.Text = prXM(13, 5)


    End Sub

    Protected Sub Button186_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button186.Click
        TextBox1.Text = prXM(13, 6)


    End Sub

    Protected Sub Button187_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button187.Click
        TextBox1.Text = prXM(13, 7)


    End Sub

    Protected Sub Button188_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button188.Click
        ' Button188: 187 \ 15 + 1 = 13 and 187 Mod 15 + 1 = 8.
        TextBox1.Text = prXM(13, 8)


    End Sub

    Protected Sub Button189_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button189.Click
        TextBox1.Text = prXM(13, 9)


    End Sub

    Protected Sub Button190_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button190.Click
        TextBox1.Text = prXM(13, 10)


    End Sub

    Protected Sub Button191_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button191.Click
        TextBox1.Text = prXM(13, 11)


    End Sub

    Protected Sub Button192_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button192.Click
        TextBox1.Text = prXM(13, 12)


    End Sub

    Protected Sub Button193_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button193.Click
        ' Button193 reads the diagonal (13, 13), because 192 Mod 15 + 1 = 13.
        TextBox1.Text = prXM(13, 13)


    End Sub

    Protected Sub Button194_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button194.Click
        TextBox1.Text = prXM(13, 14)


    End Sub

    Protected Sub Button195_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button195.Click
        ' Button195: 194 \ 15 + 1 = 13 and 194 Mod 15 + 1 = 15.
        TextBox1.Text = prXM(13, 15)


    End Sub

    ''' <summary>
    ''' Row 14 covers Button196 to Button210.
    ''' </summary>
    Protected Sub Button196_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button196.Click
        ' Button196: 195 \ 15 + 1 = 14 and 195 Mod 15 + 1 = 1.
        TextBox1.Text = prXM(14, 1)


    End Sub

    Protected Sub Button197_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button197.Click
        TextBox1.Text = prXM(14, 2)


    End Sub

    Protected Sub Button198_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button198.Click
        TextBox1.Text = prXM(14, 3)


    End Sub

    Protected Sub Button199_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button199.Click
        TextBox1.Text = prXM(14, 4)


    End Sub

    Protected Sub Button200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button200.Click
        TextBox1.Text = prXM(14, 5)


    End Sub

    Protected Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        TextBox1.Text = prXM(14, 6)


    End Sub

    Protected Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        TextBox1.Text = prXM(14, 7)


    End Sub

    Protected Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
        ' Button203: 202 \ 15 + 1 = 14 and 202 Mod 15 + 1 = 8.
        TextBox1.Text = prXM(14, 8)


    End Sub

    Protected Sub Button204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button204.Click
        TextBox1.Text = prXM(14, 9)


    End Sub

    Protected Sub Button205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button205.Click
        TextBox1.Text = prXM(14, 10)


    End Sub

    Protected Sub Button206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button206.Click
        TextBox1.Text = prXM(14, 11)


    End Sub

    Protected Sub Button207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button207.Click
        TextBox1.Text = prXM(14, 12)


    End Sub

    Protected Sub Button208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button208.Click
        TextBox1.Text = prXM(14, 13)


    End Sub

    Protected Sub Button209_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button209.Click
        ' Button209 reads the diagonal (14, 14), because 208 Mod 15 + 1 = 14.
        TextBox1.Text = prXM(14, 14)


    End Sub

    Protected Sub Button210_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button210.Click
        ' Button210: 209 \ 15 + 1 = 14 and 209 Mod 15 + 1 = 15.
        TextBox1.Text = prXM(14, 15)


    End Sub

    ''' <summary>
    ''' Row 15 covers Button211 to Button225.
    ''' </summary>
    Protected Sub Button211_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button211.Click
        TextBox1.Text = prXM(15, 1)


    End Sub

    Protected Sub Button212_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button212.Click
        TextBox1.Text = prXM(15, 2)


    End Sub

    Protected Sub Button213_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button213.Click
        TextBox1.Text = prXM(15, 3)


    End Sub

    Protected Sub Button214_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button214.Click
        TextBox1.Text = prXM(15, 4)


    End Sub

    Protected Sub Button215_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button215.Click
        TextBox1.Text = prXM(15, 5)


    End Sub

    Protected Sub Button216_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button216.Click
        TextBox1.Text = prXM(15, 6)


    End Sub

    Protected Sub Button217_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button217.Click
        TextBox1.Text = prXM(15, 7)


    End Sub

    Protected Sub Button218_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button218.Click
        ' Button218: 217 \ 15 + 1 = 15 and 217 Mod 15 + 1 = 8.
        TextBox1.Text = prXM(15, 8)


    End Sub

    Protected Sub Button219_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button219.Click
        TextBox1.Text = prXM(15, 9)


    End Sub

    Protected Sub Button220_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button220.Click
        TextBox1.Text = prXM(15, 10)


    End Sub

    Protected Sub Button221_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button221.Click
        TextBox1.Text = prXM(15, 11)


    End Sub

    Protected Sub Button222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button222.Click
        ' Button222: 221 \ 15 + 1 = 15 and 221 Mod 15 + 1 = 12.
        TextBox1.Text = prXM(15, 12)


    End Sub

    Protected Sub Button223_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button223.Click
        TextBox1.Text = prXM(15, 13)


    End Sub

    Protected Sub Button224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button224.Click
        TextBox1.Text = prXM(15, 14)


    End Sub

    Protected Sub Button225_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button225.Click
        ' Button225 reads the last filled cell, prXM(15, 15): 224 \ 15 + 1 = 15 and 224 Mod 15 + 1
        ' = 15. A button numbered 226 would give row 16, a row Load never fills.
        TextBox1.Text = prXM(15, 15)


    End Sub


#End Region


    ''' <summary>
    ''' These fields are declared WithEvents, so a Handles ButtonNNN.Click clause in this class can
    ''' bind to them. By the same formula, Button212 to Button225 are row 15, columns 2 to 15.
    ''' </summary>
    Friend WithEvents Button212 As System.Windows.Forms.Button
    ''' <summary>
    ''' Load finds buttons by their Name property, while the handlers bind through these fields.
    ''' Each button's Name must therefore equal its field name, so that its caption and its entry
    ''' refer to the same position. Button213 is (15, 3), because 212 Mod 15 + 1 = 3.
    ''' </summary>
    Friend WithEvents Button213 As System.Windows.Forms.Button
    Friend WithEvents Button214 As System.Windows.Forms.Button
    Friend WithEvents Button215 As System.Windows.Forms.Button
    Friend WithEvents Button216 As System.Windows.Forms.Button
    Friend WithEvents Button217 As System.Windows.Forms.Button
    ''' <summary>
    ''' Assigning another button to a WithEvents field moves its Handles binding to the new control.
    ''' The handler follows the field, not the object that was there first.
    ''' </summary>
    Friend WithEvents Button218 As System.Windows.Forms.Button
    Friend WithEvents Button219 As System.Windows.Forms.Button
    Friend WithEvents Button220 As System.Windows.Forms.Button
    Friend WithEvents Button221 As System.Windows.Forms.Button
    Friend WithEvents Button222 As System.Windows.Forms.Button
    Friend WithEvents Button223 As System.Windows.Forms.Button
    Friend WithEvents Button224 As System.Windows.Forms.Button
    Friend WithEvents Button225 As System.Windows.Forms.Button

End Class
