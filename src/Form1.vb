''' <summary>
''' Builds a self-organizing map of short text entries. Button4 cleans data.txt into comma-separated
''' data1.txt. Button2 reads three fields per line, runs ChaSen on the third field and builds a
''' deduplicated vocabulary from its output. It then scores each sentence against that vocabulary,
''' trains a 15-by-15 grid of weight vectors on those scores, and writes each entry to the cell it
''' matches best in xnamae.txt and xbun.txt. All steps share the form-level arrays and counters, so
''' data1.txt must exist, normally from Button4, before Button2 runs.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Working directory captured at load. Every data, output and ChaSen path is built from it, so
    ''' launching from another directory changes where files are read and written.
    ''' </summary>
    Dim mypath As String
    Dim prYA As Integer
    Dim prYB As String
    Dim prA As Integer = 0
    Dim prB As Integer = 0
    Dim prK As Integer = 0
    Dim prL As Integer = 1
    Dim prM As Integer = 1
    Dim prN As Integer = 0
    Dim prC As Integer = 0
    Dim prAA As Integer = 0
    Dim prQA, prQB As Integer
    ''' <summary>
    ''' Cleaned lines from data.txt, filled from index 1, so at most 100 lines fit.
    ''' </summary>
    Dim prSS(100) As String
    Dim prDD As Integer
    Dim prFA, prG As Single
    ''' <summary>
    ''' Per-entry fields from data1.txt, indexed 1 to prA; prMix joins the first two fields, then
    ''' ":" and the third.
    ''' </summary>
    Dim prCo(100),
              prSei(100),
              prNa(100),
              prMix(100) As String
    Dim chasen As String
    ''' <summary>
    ''' prDK holds raw ChaSen tokens, prD the non-EOS tokens' two fields, and prS the deduplicated
    ''' vocabulary, each filled from index 1 up to 4000.
    ''' </summary>
    Dim prDK(4000),
            prD(4000, 2),
            Spt() As String,
            prS(4000, 2) As String
    ''' <summary>
    ''' Sentence-by-vocabulary scores: the row is the sentence number prM and the column is the prS
    ''' index.
    ''' </summary>
    Dim prEE(100, 2000) As Single
    Dim prE(4000, 2) As String
    ''' <summary>
    ''' Map weights: grid cell (C,D) with C and D in 1..15 holds a vector of length prL.
    ''' </summary>
    Dim prW(20, 20, 2000) As Single
    ''' <summary>
    ''' Squared distance from each cell to the current input vector, recomputed for every best-match
    ''' search.
    ''' </summary>
    Dim prH(20, 20) As Single
    ''' <summary>
    ''' Per-cell accumulated labels, prXN built from prSei and prXM from prMix; each is written out
    ''' as 225 lines.
    ''' </summary>
    Dim prXN(20, 20) As String
    Dim prXM(20, 20) As String
    Dim m As MsgBoxResult

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        mypath = System.IO.Directory.GetCurrentDirectory
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Answering No leaves the previous arrays and output files untouched.
        m = MsgBox("現在のマップを削除して新しいマップを作成します。よろしいですか？", MsgBoxStyle.YesNo)
        If m = MsgBoxResult.No Then
            Exit Sub
        End If
        '' 前回のマップ作成の集計を初期値に戻す
        prA = 0
        prB = 0
        prK = 0
        prN = 0
        prC = 0
        prL = 1
        prM = 1
        ' ReDim clears these three arrays; the other arrays are simply overwritten as far as the
        ' new data reaches.
        ReDim prEE(100, 2000), prXN(20, 20), prXM(20, 20)
        Label1.Visible = False       'マップ作成終了の文字を隠す

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        'data1.txtを読んで，prCo(i),prSei(i),prNa(i)に代入
        FileOpen(1, mypath + "\data\data1.txt", OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        Try
            ' Input splits on commas, so each line yields three fields in order. This relies on
            ' Button4 having turned tabs into commas and original commas into full-width ones.
            Do Until EOF(1)
                prA = prA + 1
                Input(1, prSei(prA))
                Input(1, prNa(prA))
                Input(1, prCo(prA))
            Loop
        Finally
            FileClose(1)
        End Try
        '' chasen用にcondata.txtを作成，チャセンを実行してrDATA.txtにチェックさせる。
        FileOpen(1, mypath + "\data\condata.txt", OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        For i = 1 To prA
            PrintLine(1, prCo(i))
        Next
        FileClose(1)

        '' chasen用にnadata.txtを作成
        FileOpen(1, mypath + "\data\nadata.txt", OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        For i = 1 To prA
            PrintLine(1, prSei(i))
        Next
        FileClose(1)

        '' chasen用にconadata.txtを作成
        FileOpen(1, mypath + "\data\conadata.txt", OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        For i = 1 To prA
            PrintLine(1, prSei(i) + prNa(i) + ":" + prCo(i))
            prMix(i) = prSei(i) + prNa(i) + ":" + prCo(i)
        Next
        FileClose(1)

        ''  rDATA.txtには１行目に作成されたデータを入れている。（１行目は空行）
        chasen = ControlChars.Quote + mypath + "\chasen\chasen.exe" + ControlChars.Quote + " -o " + ControlChars.Quote + mypath + "\data\rdata.txt" + ControlChars.Quote + " " + ControlChars.Quote + mypath + "\data\condata.txt" + ControlChars.Quote
        Shell(chasen, AppWinStyle.MinimizedFocus, True)
        '' データを読みこみアレイに格納 

        FileOpen(1, mypath + "\data\rdata.txt", OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        Do Until EOF(1)
            prB = prB + 1
            ' Each Input call reads one comma- or line-delimited field, so a token line becomes a
            ' single entry only while it contains no comma.
            Input(1, prDK(prB))
        Loop
        FileClose(1)

        '' データをタブで切り出し：prE(i,1)には単語表層，prE(i,2)には品詞
        '' Spt(1)：その単語の表層，Spt(2)（カンマで品詞を切り出す）その単語の表層の「品詞大分類,その他,その他,その他,意味不明の2,意味不明の3,意味不明の4」の詳細の標記  
        '' Spt(1):単語，Spt(2):品詞（大分類、その他、意味不明の2などの詳細の規定），Spt(3)：基本形，Spt(4)：読み
        ''　prE(i,1)読み　prE(i,2)品詞大分類  

        For i = 1 To prB
            If prDK(i) = "EOS" Then
                prE(i, 1) = "EOS"
            Else
                ' Split is zero-based, so Spt(2) and Spt(3) are the third and fourth tab-separated
                ' fields. A non-EOS line with fewer than four fields fails here.
                Spt = Split(prDK(i), vbTab, , vbBinaryCompare)
                prE(i, 1) = Spt(2) ' 読みをE(i,1)に
                prE(i, 2) = Spt(3) ' 品詞（大分類、その他、意味不明の2などの詳細の規定）をE(i,2)に
            End If
        Next

        ''  prS(i,1):原稿頭の空白を削除した単語の読み，(i,2):その品詞大分類	
        '' prE(i,1)のはじめ2桁またはprE(i,2)のはじめ2桁が””の場合，それ以外なら代入
        For i = 1 To prB
            If prDK(i) = "EOS" Then
                ''行わない
            Else
                ' prD is prE with the EOS rows dropped, compacted into 1 to prK.
                prK = prK + 1
                Spt = Split(prDK(i), vbTab, , vbBinaryCompare)
                prD(prK, 1) = Spt(2)
                prD(prK, 2) = Spt(3)
            End If
        Next

        ''  重複のない品詞データprS（指定前のデータはprDに）のprL：登録数を集計
        '' prD(i,1):単語読みデータ，prD(,2):その品詞データ　が一致するものがない場合，prL=prL+1

        prS(1, 1) = prD(1, 1)
        prS(1, 2) = prD(1, 2)
        For i = 1 To prK - 1
            For j = 1 To prL
                ''prSを元に照合しいていく
                ''　２つ単語と２つめの品詞の重複がない => prSに単語を登録
                If Mid(prD(i + 1, 1), 1, 2) = "" Then GoTo NextWord  ''単語の読みが空の場合は出力しない
                If Mid(prD(i + 1, 2), 1, 2) = "助詞" Then GoTo NextWord  ''助詞の場合は出力しない
                If Mid(prD(i + 1, 2), 1, 5) = "記号-句点" Then GoTo NextWord  ''句点は出力しない
                If Mid(prD(i + 1, 2), 1, 5) = "記号-読点" Then GoTo NextWord  ''読点は出力しない
                If prS(j, 1) = prD(i + 1, 1) And prS(j, 2) = prD(i + 1, 2) Then GoTo NextWord
            Next
            ' Reached only when no j matched, so the new pair is appended at prL+1.
            prS(prL + 1, 1) = prD(i + 1, 1)
            prS(prL + 1, 2) = prD(i + 1, 2)
            prL = prL + 1
NextWord:
        Next

        '' 辞書にない単語はprEE（prSと比べる）のprM：登録数を集計
        '' i=1からprE(i,1)="EOS"がでるまで
        For i = 1 To prB
            If prE(i, 1) = "EOS" Then
                ''prM集計
                prM = prM + 1
            End If
            For j = 1 To prL
                ''2つの単語の一致で0.3を加点，0.9を超えない
                If prS(j, 1) = prE(i, 1) AndAlso prS(j, 2) = prE(i, 2) AndAlso prEE(prM, j) < 0.9 Then prEE(prM, j) = prEE(prM, j) + 0.3
            Next
        Next

        ''２００単語（50文*平均４単語）ずつ集計
        ''　W：50*50*200  (C,D)*200*L(辞編/単語数)　
        '' (C,D)はBMUの座標，（３番目の2000は各ニューロンの状況1～N)

        '' 初期化 L単語数
        '' C0*D0個にrndのニューロンに格納

        For C = 1 To 15
            For D = 1 To 15
                For N = 1 To prL
                    ' Weights start in [0.45, 0.49) because Rnd returns values in [0, 1).
                    prW(C, D, N) = 0.45 + 0.04 * Rnd()
                Next
            Next
        Next

        ' Trains for prA*500 steps, cycling prC through 1..prA, so each sentence is presented 500
        ' times in order.
        For N1 = 1 To prA * 500
            '' @prN+1　元データに目をつぶって仮学習（したいのか？）
            prN = prN + 1
            prC = prC + 1
            If prC > prA Then prC = prC - prA
            '' @BMUを選択　(1.5,1.5)から初めているので，ニューロン位置２が初期状態!
            For C = 1 To 15
                For D = 1 To 15
                    prG = 0
                    For N = 1 To prL
                        ' Squared Euclidean distance over the prL vocabulary entries.
                        prG = (prW(C, D, N) - prEE(prC, N)) ^ 2 + prG
                    Next
                    prH(C, D) = prG
                Next
            Next

            prQA = 1
            prQB = 1
            For C = 1 To 15
                For D = 1 To 15
                    ' Starting from (1,1), a cell replaces the row when its distance is below the
                    ' one at the current pair; the column is then tested against the updated pair.
                    If prH(C, D) - prH(prQA, prQB) < 0 Then prQA = C
                    If prH(C, D) - prH(prQA, prQB) < 0 Then prQB = D
                Next
            Next
            '' @重みベクトルを更新　←ここでW,(C,D)(N)のｋ近傍が更新されている
            prDD = 7 * (1 - prN / Math.Max(20000, prA * 500))
            prFA = 0.4 * (1 - prN / Math.Max(20000, prA * 500))
            ' Four quadrant loops cover the square within prDD of the best match. Their 0 or 1
            ' starting values update the best match's own row and column exactly once, moving each
            ' cell toward the input by the fraction prFA.
            For i = 0 To prDD
                For j = 0 To prDD
                    ' Exit For leaves only the j loop; the remaining i values leave it again at
                    ' once.
                    If prQA + i > 15 Then
                        Exit For
                    ElseIf prQB + j > 15 Then
                    Else
                        For N = 1 To prL
                            prW(prQA + i, prQB + j, N) = prW(prQA + i, prQB + j, N) + prFA * (prEE(prC, N) - prW(prQA + i, prQB + j, N))
                        Next
                    End If
                Next
            Next

            For i = 0 To prDD
                For j = 1 To prDD
                    If prQA + i > 15 Then
                        Exit For
                    ElseIf prQB - j < 0 Then
                    Else
                        For N = 1 To prL
                            prW(prQA + i, prQB - j, N) = prW(prQA + i, prQB - j, N) + prFA * (prEE(prC, N) - prW(prQA + i, prQB - j, N))
                        Next
                    End If
                Next
            Next

            For i = 1 To prDD
                For j = 0 To prDD
                    If prQA - i < 0 Then
                        Exit For
                    ElseIf prQB + j > 15 Then
                    Else
                        For N = 1 To prL
                            prW(prQA - i, prQB + j, N) = prW(prQA - i, prQB + j, N) + prFA * (prEE(prC, N) - prW(prQA - i, prQB + j, N))
                        Next
                    End If
                Next
            Next

            For i = 1 To prDD
                For j = 1 To prDD
                    If prQA - i < 0 Then
                        Exit For
                    ElseIf prQB - j < 0 Then
                    Else
                        For N = 1 To prL
                            prW(prQA - i, prQB - j, N) = prW(prQA - i, prQB - j, N) + prFA * (prEE(prC, N) - prW(prQA - i, prQB - j, N))
                        Next
                    End If
                Next
            Next
        Next

        '' マップを作成　
        ''　完成したC,Dにニューロンは2000個：50*50*200  (C,D)*200*L
        ''　一文ごとの，近いC,Dを見つけて，TXTにアウトプット
        ''　それぞれの文を解析

        For i = 1 To prA
            '' @BMUを選択
            For C = 1 To 15
                For D = 1 To 15
                    prG = 0
                    For N = 1 To prL
                        prG = (prW(C, D, N) - prEE(i, N)) ^ 2 + prG
                    Next
                    prH(C, D) = prG
                Next
            Next

            ' Same best-match selection as in training, now using the final weights and each
            ' sentence's own row.
            prQA = 1
            prQB = 1
            For C = 1 To 15
                For D = 1 To 15
                    If prH(C, D) - prH(prQA, prQB) < 0 Then prQA = C
                    If prH(C, D) - prH(prQA, prQB) < 0 Then prQB = D
                Next
            Next
            If prXN(prQA, prQB) <> "" Then
                prXN(prQA, prQB) = prXN(prQA, prQB) + "／" + prSei(i)
                prXM(prQA, prQB) = prXM(prQA, prQB) + "／／　" + prMix(i)
            Else
                prXN(prQA, prQB) = prSei(i)
                prXM(prQA, prQB) = prMix(i)
            End If


        Next



        ''prXnamaeのCSV保存
        FileOpen(1, mypath + "\data\xnamae.txt", OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        For C = 1 To 15
            For D = 1 To 15
                PrintLine(1, prXN(C, D))
            Next
        Next
        FileClose(1)

        ''prXbunのCSV保存
        FileOpen(1, mypath + "\data\xbun.txt", OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        For C = 1 To 15
            For D = 1 To 15
                PrintLine(1, prXM(C, D))
            Next
        Next
        FileClose(1)

        Label1.Visible = True        'マップ作成終了の文字を表示

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Shows the default instance of Form2.
        Form2.Show()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        Dim sInfo As New System.Diagnostics.ProcessStartInfo()
        ' The explore verb opens the data folder in the shell's file browser.
        sInfo.FileName = mypath + "\data"
        sInfo.Verb = "explore"
        System.Diagnostics.Process.Start(sInfo)

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Label1.Visible = False       'マップ作成終了の文字を隠す


        ''Data.txtを読み込む
        FileOpen(1, mypath + "\data\data.txt", OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        ' Reset so that a rerun rewrites data1.txt from the start.
        prAA = 0

        Try
            Do Until EOF(1)
                prAA = prAA + 1
                prSS(prAA) = LineInput(1)
                ' ASCII commas become full-width and tabs become the "," field separator, so
                ' data1.txt has unquoted comma-separated fields. Spaces, double quotes and one
                ' further character given by code are removed.
                prSS(prAA) = prSS(prAA).Replace(",", "，").Replace(vbTab, ",").Replace(" ", "").Replace(ControlChars.Quote, "").Replace(Chr(33088), "")
            Loop
        Finally
            FileClose(1)
        End Try

        FileOpen(1, mypath + "\data\data1.txt", OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        For i = 1 To prAA
            PrintLine(1, prSS(i))
        Next
        FileClose(1)

        Label2.Visible = True       '終了の文字を表示

    End Sub
End Class
