' Checks an entered lottery number against the prize numbers shown on the form and keeps a tally
' for each tier in text boxes. Button1 tests the first through fourth tiers in turn and stops at
' the first match. On a match it writes the prize description to RichNotes, shows a message and
' increments that tier's counter. If nothing matches, it increments the loss counter instead.
' Button4 resets all counters to 0, Button2 and Button3 clear the number and group inputs, and the
' menu item closes the form.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TempTextBox.Text = ""
        ' The group field and the selector are only checked for being non-empty; all matching
        ' below uses the number alone.
        If BanTextBox.Text = "" Or ComboSelector.Text = "" Or KumiTextBox.Text = "" Then
            MessageBox.Show("番号の入力を確認してください", "番号確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        ElseIf BanTextBox.Text = FirstPrizeNumberB.Text Or BanTextBox.Text = FirstPrizeNumberA.Text Then
            RichNotes.Text = ""
            RichNotes.Text = "1等に当選しました。わくわくハワイ旅行、にこにこ国内旅行、ノートパソコン、DVDレコーダー＋ホームシアターセット、デジタルビデオカメラ＋プリンタセットの８点の中から１点をお選びいただきます。"
            MsgBox("おめでとうございます。この番号は1等に当選しています。")
            ' Adding 1 converts the counter text to a number, so "2" becomes 3.
            OneTextBox.Text = OneTextBox.Text + 1
            Exit Sub
        End If
        '二等
        TempTextBox.Text = Microsoft.VisualBasic.Right(BanTextBox.Text, 5)
        If TempTextBox.Text = SecondPrizeNumber.Text Then
            RichNotes.Text = ""
            RichNotes.Text = "2等に当選しました。ゆっくりしたい宿泊券、デジタルカメラ、アニバーサリーギフト(ファミリーコース)、アニバーサリーギフト(パーソナルコース)、アニバーサリーギフト(ラグジュアリーコース)の中から１点をお選びいただきます。"
            MsgBox("おめでとうございます。この番号は2等に当選しています。")
            TwoTextBox.Text = TwoTextBox.Text + 1
            Exit Sub
        End If
        '3等
        TempTextBox.Text = ""
        TempTextBox.Text = Microsoft.VisualBasic.Right(BanTextBox.Text, 4)
        If TempTextBox.Text = ThirdPrizeNumberA.Text Or TempTextBox.Text = ThirdPrizeNumberB.Text Then
            RichNotes.Text = ""
            RichNotes.Text = "3等に当選しました。商品は地域の特産品小包(1個) となります。"
            MsgBox("おめでとうございます。この番号は3等に当選しています。")
            TrTextBox.Text = TrTextBox.Text + 1
            Exit Sub
        End If
        '4等
        TempTextBox.Text = ""
        TempTextBox.Text = Microsoft.VisualBasic.Right(BanTextBox.Text, 2)
        If TempTextBox.Text = FourthPrizeNumberA.Text Or TempTextBox.Text = FourthPrizeNumberB.Text Or TempTextBox.Text = FourthPrizeNumberC.Text Then
            RichNotes.Text = ""
            RichNotes.Text = "4等に当選しました。商品はお年玉切手シートとなります。"
            MsgBox("おめでとうございます。この番号は4等に当選しています。")
            FoTextBox.Text = FoTextBox.Text + 1
            Exit Sub
        End If
        '外れ
        TempTextBox.Text = ""
        RichNotes.Text = ""
        RichNotes.Text = "残念ですが落選です。これに懲りず、来年こそはきっと当選するでしょう。なお、その際には是非、年賀はがきを連番で100万枚購入してくださいね。必ず当たります！"
        MsgBox("残念でした。落選となりました。（＞＿＜）")
        ' Reached only when no tier matched.
        RaTextBox.Text = RaTextBox.Text + 1
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        BanTextBox.Text = ""
        MsgBox("入力項目を消去しました。", MsgBoxStyle.Critical)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        KumiTextBox.Text = ""
        MsgBox("入力項目を消去しました。", MsgBoxStyle.Exclamation)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Each counter, FivTextBox included, is set to 0 so later increments start from a number.
        OneTextBox.Text = ""
        OneTextBox.Text = 0
        TwoTextBox.Text = ""
        TwoTextBox.Text = 0
        TrTextBox.Text = ""
        TrTextBox.Text = 0
        FoTextBox.Text = ""
        FoTextBox.Text = 0
        FivTextBox.Text = ""
        FivTextBox.Text = 0
        RaTextBox.Text = ""
        RaTextBox.Text = 0
        MessageBox.Show("枚数カウンターを０にリセットしました。", "確認メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Me.Close()
    End Sub
End Class
