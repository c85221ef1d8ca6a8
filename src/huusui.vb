Option Strict On

''' <summary>
''' A feng shui viewer form built around one shared RichTextBox. Three radio buttons pick a mode,
''' and each mode handler resets the text, the stars, the combo box and the eight direction labels.
''' A label click records its direction in hougaku and shows that label's star. It then either fills
''' ComboBox1 with topics, and SelectedIndexChanged writes the chosen topic, or it writes that
''' direction's fortune text directly. Button swaps two chart images and carries the labels and
''' stars to the visible one. The combo handler relies on hougaku being set, and the items being
''' added in a fixed order, before any selection is made.
''' </summary>
Public Class huusui

    ''' <summary>
    ''' Holds the selected compass direction, numbered clockwise from north: 1 北, 2 北東, 3 東, 4 南東, 5
    ''' 南, 6 南西, 7 西, 8 北西. 0 means no label has been clicked yet; ComboBox1_SelectedIndexChanged
    ''' then matches no branch. The mode handlers leave this value unchanged.
    ''' </summary>
    Dim hougaku As Integer = 0

    ''' <summary>
    ''' Runs once before the form is first shown. The help text is written here because RadioButton3
    ''' (使用方法) starts checked, so the help view is the first one the user sees.
    ''' </summary>
    Private Sub huusui_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Transparent BackColor on a WinForms control paints its parent's background, not the
        ' sibling behind it. Moving the direction labels and the centre Button into hakke makes
        ' them draw over the chart image. Left in Panel2, they would show Panel2's colour instead
        ' of the chart.
        hakke.Controls.Add(kita)
        ' A control has only one parent, so each Add takes the label out of Panel2's collection as
        ' it puts it into hakke, and no Remove call is needed. The same holds when Button_Click
        ' later moves these controls between hakke and hakke2.
        hakke.Controls.Add(nisi)
        hakke.Controls.Add(minami)
        hakke.Controls.Add(higasi)
        hakke.Controls.Add(hokusei)
        hakke.Controls.Add(hokutou)
        hakke.Controls.Add(nantou)
        hakke.Controls.Add(nansei)
        ' Button is a borderless, transparent button over the centre of the chart, 107×109 at
        ' (160,135). Its click toggles the chart image; see Button_Click.
        hakke.Controls.Add(Button)

        ' Re-parenting keeps Location unchanged, so it is now read relative to hakke instead of
        ' Panel2. Subtracting hakke's offset keeps the label where it was on screen. hakke fills
        ' Panel2 from (0,0), so the offset is 0 here. The other labels skip this step and rely on
        ' that zero offset.
        kita.Top -= hakke.Top
        ' Worked example: if hakke sat at Left 10 and kita at Left 206 in Panel2, kita.Left would
        ' become 196, and 196 inside hakke is the same spot as 206 inside Panel2. With hakke at 0,
        ' both subtractions change nothing.
        kita.Left -= hakke.Left

        ' The text box starts empty, so SelectedText writes from the start. The help is written in
        ' pieces so one word can take its own colour. A SelectionColor set before an assignment
        ' colours only the text that assignment inserts.
        RichTextBox1.SelectedText = "■風水の使い方" & vbCrLf & vbCrLf & _
                                                 "●ラジオボタンの「コンテンツ」を選んだ場合" & vbCrLf & _
                                                 "1. 真ん中の八卦図の中から見たいテーマの文字をクリックします。" & vbCrLf & _
                                                 "2. 八卦図の下のコンボボックスの色が"

        ' 水色 is drawn in light blue because the word names the colour the combo box takes in
        ' content mode. The colour goes back to black at once so the rest of the help is not
        ' tinted.
        RichTextBox1.SelectionColor = Color.LightBlue
        ' Assigning SelectedText replaces the empty selection at the caret and leaves the caret
        ' after the inserted text. Each assignment in this sequence therefore appends to the
        ' previous one instead of overwriting it.
        RichTextBox1.SelectedText = "水色"
        ' Without this reset, every later piece of help would inherit light blue, because the
        ' insertion colour carries over to the next SelectedText assignment.
        RichTextBox1.SelectionColor = Color.Black

        ' This is the same text that RadioButton3_CheckedChanged writes. A change to the help has
        ' to be made in both places.
        RichTextBox1.SelectedText = _
        "になるのでそこからコンテンツを選択しクリックしします。コンボボックスの▼をクリックするとコンテンツ一覧が見れます。" & vbCrLf & _
        "3. 左に表示されます。" & vbCrLf & vbCrLf & _
        "●ラジオボタンの「方位別運勢表」を選んだ場合" & vbCrLf & _
        "1. 真ん中の八卦図の中から調べたい方位を選びます。" & vbCrLf & _
        "2. 左に表示されます。" & vbCrLf & vbCrLf & _
        "●ラジオボタンの「使い方」を選んだ場合" & vbCrLf & _
        "1. 風水システムの使い方が表示されます。" & vbCrLf & vbCrLf

        ' Mono's RichTextBox ignores a SelectionColor set on an empty selection inside a line, so
        ' 水色 stays black there. Colouring the word once the whole help is written works on .NET too.
        RichTextBox1.Select(RichTextBox1.Find("水色"), 2)
        ' Find returns the start index of the first match. The word was just inserted and the help
        ' holds it once, so the index is not -1 here, which Select rejects as a start. The length
        ' 2 covers only the two characters of 水色.
        RichTextBox1.SelectionColor = Color.LightBlue
        ' Collapsing the selection to an empty one at the end removes the highlight from 水色 and
        ' leaves the caret after the help. Any later SelectedText assignment then appends instead
        ' of replacing the coloured word.
        RichTextBox1.Select(RichTextBox1.TextLength, 0)

    End Sub


    ''' <summary>
    ''' CheckedChanged fires both when this button becomes checked and when it becomes unchecked.
    ''' The handler does not test Checked, so this reset also runs when the user leaves 方位別運勢表 mode.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        ' Clears the previous mode's text. In this mode, text only appears once a direction label
        ' is clicked.
        RichTextBox1.Text = ""
        ' Label1 only points the user at the combo box. In this mode a label click leaves the list
        ' empty, so the pointer is hidden.
        Label1.Visible = False
        ' ComboBox1.Items is not cleared here. A list filled in content mode stays until the next
        ' label click, which clears the list whatever mode is checked.
        ComboBox1.BackColor = Color.White
        ' PictureBox1 covers the text box after the 西 image topic was shown. Hiding it here keeps
        ' the fortune text visible once a direction is clicked.
        PictureBox1.Visible = False
        ' Hides every star, so no direction looks selected after a mode change, although hougaku
        ' keeps its old value.
        kitahosi.Visible = False
        hokutouhosi.Visible = False
        higasihosi.Visible = False
        nantouhosi.Visible = False
        minamihosi.Visible = False
        nanseihosi.Visible = False
        nisihosi.Visible = False
        hokuseihosi.Visible = False

        ' Restores the single-character direction names that RadioButton1 replaces with topic
        ' names. The four cardinal labels also get their positions back, because RadioButton1
        ' shifts them left for the wider two-line text. The diagonal labels are never moved by
        ' either mode.
        kita.Text = "北"
        ' y 80 is 5 px below content mode's 75, because the single character 北 needs no room for a
        ' second line.
        kita.Location = New Point(196, 80)
        ' Font is immutable, so a new Font is built from the old family and style with only the
        ' size changed: 14 pt here, 10 pt in content mode.
        ' The replaced Font is disposed once the label holds the new one.
        Dim kitafont As New Font(kita.Font.FontFamily, 14, kita.Font.Style)
        ' The old Font has to be captured before the assignment. Afterwards kita.Font returns the
        ' new font, and the replaced one could no longer be reached to dispose it. The new Font
        ' was built from the old one's FontFamily and Style while that font was still alive.
        Dim kitaoldfont As Font = kita.Font
        kita.Font = kitafont
        ' Each mode switch builds eight new Font objects and disposes the eight they replace.
        ' Switching back and forth therefore does not pile up native font handles that wait for
        ' finalisation.
        kitaoldfont.Dispose()

        ' hokutou repeats kita's capture, assign and dispose steps in the same order, but with no
        ' Location line.
        hokutou.Text = "北東"
        Dim hokutoufont As New Font(hokutou.Font.FontFamily, 14, hokutou.Font.Style)
        Dim hokutouoldfont As Font = hokutou.Font
        hokutou.Font = hokutoufont
        hokutouoldfont.Dispose()

        higasi.Text = "東"
        ' y 185 is the same row that nisi uses at x 95, so 東 and 西 sit level, 206 px apart
        ' horizontally.
        higasi.Location = New Point(301, 185)
        Dim higasifont As New Font(higasi.Font.FontFamily, 14, hokutou.Font.Style)
        Dim higasioldfont As Font = higasi.Font
        higasi.Font = higasifont
        higasioldfont.Dispose()

        nantou.Text = "南東"
        Dim nantoufont As New Font(nantou.Font.FontFamily, 14, nantou.Font.Style)
        Dim nantouoldfont As Font = nantou.Font
        nantou.Font = nantoufont
        nantouoldfont.Dispose()

        minami.Text = "南"
        ' minami's x 199 is 3 px right of kita's 196, and its y 288 is 208 px below kita's 80. 北
        ' and 南 therefore sit almost on one vertical line.
        minami.Location = New Point(199, 288)
        Dim minamifont As New Font(minami.Font.FontFamily, 14, minami.Font.Style)
        Dim minamioldfont As Font = minami.Font
        minami.Font = minamifont
        minamioldfont.Dispose()

        nansei.Text = "南西"
        Dim nanseifont As New Font(nansei.Font.FontFamily, 14, nansei.Font.Style)
        Dim nanseioldfont As Font = nansei.Font
        nansei.Font = nanseifont
        nanseioldfont.Dispose()

        nisi.Text = "西"
        ' x 95 is 17 px right of content mode's 78. The single character 西 does not need the extra
        ' width that 基礎知識 takes.
        nisi.Location = New Point(95, 185)
        Dim nisifont As New Font(nisi.Font.FontFamily, 14, nisi.Font.Style)
        Dim nisioldfont As Font = nisi.Font
        nisi.Font = nisifont
        nisioldfont.Dispose()

        hokusei.Text = "北西"
        Dim hokuseifont As New Font(hokusei.Font.FontFamily, 14, hokusei.Font.Style)
        Dim hokuseioldfont As Font = hokusei.Font
        hokusei.Font = hokuseifont
        hokuseioldfont.Dispose()

    End Sub

    ''' <summary>
    ''' Content mode: the eight labels name topic groups instead of directions. Like the other mode
    ''' handlers, this also runs when the button is unchecked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        ' This handler resets only the text, the stars, the combo list and the labels. Label1,
        ' ComboBox1's colour and PictureBox1 are reset by the RadioButton2 and RadioButton3
        ' handlers, which also run when their buttons are unchecked. The next label click in this
        ' mode sets Label1 and the colour again.
        RichTextBox1.Text = ""
        kitahosi.Visible = False
        hokutouhosi.Visible = False
        higasihosi.Visible = False
        nantouhosi.Visible = False
        minamihosi.Visible = False
        nanseihosi.Visible = False
        nisihosi.Visible = False
        hokuseihosi.Visible = False
        ' Drops the previous direction's topic list. A new list is built only when a label is
        ' clicked.
        ComboBox1.Items.Clear()

        ' vbCrLf splits the longer names over two lines. kita moves from x 196 to 173, 23 px left,
        ' so the wider text keeps roughly its centre. higasi moves 7 px (301 to 294), minami 12 px
        ' (199 to 187), and nisi goes to x 78.
        kita.Text = "インテリア" & vbCrLf & "風水"
        ' y 75 is 5 px above fortune mode's 80, which gives the second line of the two-line text
        ' room below the first.
        kita.Location = New Point(173, 75)
        ' At 10 pt the two-line labels stay within the chart image.
        Dim kitafont As New Font(kita.Font.FontFamily, 10, kita.Font.Style)
        Dim kitaoldfont As Font = kita.Font
        kita.Font = kitafont
        kitaoldfont.Dispose()

        hokutou.Text = "部屋別" & vbCrLf & "風水術"
        Dim hokutoufont As New Font(hokutou.Font.FontFamily, 10, hokutou.Font.Style)
        Dim hokutouoldfont As Font = hokutou.Font
        hokutou.Font = hokutoufont
        hokutouoldfont.Dispose()

        ' 金運 fits on one line, so higasi keeps y 185 and only its x changes.
        higasi.Text = "金運"
        higasi.Location = New Point(294, 185)
        Dim higasifont As New Font(higasi.Font.FontFamily, 10, hokutou.Font.Style)
        Dim higasioldfont As Font = higasi.Font
        higasi.Font = higasifont
        higasioldfont.Dispose()

        nantou.Text = "恋愛運"
        Dim nantoufont As New Font(nantou.Font.FontFamily, 10, nantou.Font.Style)
        Dim nantouoldfont As Font = nantou.Font
        nantou.Font = nantoufont
        nantouoldfont.Dispose()

        minami.Text = "健康運"
        minami.Location = New Point(187, 288)
        Dim minamifont As New Font(minami.Font.FontFamily, 10, minami.Font.Style)
        Dim minamioldfont As Font = minami.Font
        minami.Font = minamifont
        minamioldfont.Dispose()

        nansei.Text = "仕事運"
        Dim nanseifont As New Font(nansei.Font.FontFamily, 10, nansei.Font.Style)
        Dim nanseioldfont As Font = nansei.Font
        nansei.Font = nanseifont
        nanseioldfont.Dispose()

        nisi.Text = "風水の" & vbCrLf & "基礎知識"
        nisi.Location = New Point(78, 185)
        Dim nisifont As New Font(nisi.Font.FontFamily, 10, nisi.Font.Style)
        Dim nisioldfont As Font = nisi.Font
        nisi.Font = nisifont
        nisioldfont.Dispose()

        ' RadioButton2's handler writes direction names into these same labels, and it also runs
        ' when that button is unchecked. RadioButton3's handler, which also runs on uncheck,
        ' empties them. The topic names set here remain only if those handlers have run before
        ' this one when the user switches into コンテンツ.
        hokusei.Text = "風水" & vbCrLf & "導入"
        Dim hokuseifont As New Font(hokusei.Font.FontFamily, 10, hokusei.Font.Style)
        Dim hokuseioldfont As Font = hokusei.Font
        hokusei.Font = hokuseifont
        hokuseioldfont.Dispose()

    End Sub

    ''' <summary>
    ''' Swaps between the two chart images. Child controls are hidden when their parent is hidden,
    ''' so the labels, Button, Label1 and the eight stars are moved into whichever PictureBox is now
    ''' visible. Anything left in the hidden one would vanish with it. The first click also moves
    ''' Label1 and the stars out of Panel2, where the designer placed them.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button.Click

        ' hakke starts visible and hakke2 hidden, so the first click switches to hakke2.
        If hakke.Visible Then
            hakke.Visible = False
            hakke2.Visible = True
            ' Button has to move as well. Left in the now hidden hakke, it would vanish with it,
            ' and it is the only control in this class whose click switches the images back.
            hakke2.Controls.Add(Button)
            ' Each moved control keeps its Location, so it lands at the same offset inside hakke2
            ' that it had inside hakke.
            hakke2.Controls.Add(kita)
            ' The four cardinal labels switch to black here and back to white in the other branch.
            ' The diagonal labels keep their designer colour on both images.
            kita.ForeColor = Color.Black
            hakke2.Controls.Add(nisi)
            nisi.ForeColor = Color.Black
            hakke2.Controls.Add(minami)
            minami.ForeColor = Color.Black
            hakke2.Controls.Add(higasi)
            higasi.ForeColor = Color.Black
            hakke2.Controls.Add(hokusei)
            hakke2.Controls.Add(hokutou)
            hakke2.Controls.Add(nantou)
            hakke2.Controls.Add(nansei)
            ' Label1 and the stars keep the Location numbers they had in their previous parent. On
            ' the first click that parent is the one the designer chose, and from then on the
            ' numbers are read inside the picture box.
            hakke2.Controls.Add(Label1)
            ' The stars move with the labels, and their Visible flags are not touched here. The
            ' star of the selected direction therefore stays lit over the new image.
            hakke2.Controls.Add(kitahosi)
            hakke2.Controls.Add(hokutouhosi)
            hakke2.Controls.Add(higasihosi)
            hakke2.Controls.Add(nantouhosi)
            hakke2.Controls.Add(minamihosi)
            hakke2.Controls.Add(nanseihosi)
            hakke2.Controls.Add(nisihosi)
            hakke2.Controls.Add(hokuseihosi)
        Else
            ' This mirrors the branch above. The same controls go back into hakke in the same
            ' order, and the four cardinal labels return to white text.
            hakke2.Visible = False
            hakke.Visible = True
            hakke.Controls.Add(Button)
            hakke.Controls.Add(kita)
            kita.ForeColor = Color.White
            hakke.Controls.Add(nisi)
            nisi.ForeColor = Color.White
            hakke.Controls.Add(minami)
            minami.ForeColor = Color.White
            hakke.Controls.Add(higasi)
            higasi.ForeColor = Color.White
            hakke.Controls.Add(hokusei)
            hakke.Controls.Add(hokutou)
            hakke.Controls.Add(nantou)
            hakke.Controls.Add(nansei)
            ' From the second switch on, Label1 and the stars just alternate between the two
            ' picture boxes and keep the same Location each time.
            hakke.Controls.Add(Label1)
            hakke.Controls.Add(kitahosi)
            hakke.Controls.Add(hokutouhosi)
            hakke.Controls.Add(higasihosi)
            hakke.Controls.Add(nantouhosi)
            hakke.Controls.Add(minamihosi)
            hakke.Controls.Add(nanseihosi)
            hakke.Controls.Add(nisihosi)
            hakke.Controls.Add(hokuseihosi)
        End If
    End Sub

    ''' <summary>
    ''' All eight direction handlers share one pattern. Record the direction, show only its star and
    ''' clear the topic list. Then fill either the topic list (コンテンツ) or the fortune text (方位別運勢表).
    ''' In 使用方法 mode neither branch runs.
    ''' </summary>
    Private Sub kita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kita.Click

        ' This must be set before ComboBox1 is filled below. Setting SelectedIndex = 0 raises
        ' SelectedIndexChanged, and that handler picks the text by this value.
        hougaku = 1
        ' Exactly one star is shown. Every handler sets all eight stars, so a star left from an
        ' earlier click is turned off.
        kitahosi.Visible = True
        hokutouhosi.Visible = False
        higasihosi.Visible = False
        nantouhosi.Visible = False
        minamihosi.Visible = False
        nanseihosi.Visible = False
        nisihosi.Visible = False
        hokuseihosi.Visible = False
        ' The list is cleared in every mode. In 方位別運勢表 mode it is left empty, so SelectedIndex is
        ' -1 and SelectedIndexChanged shows no text.
        ComboBox1.Items.Clear()

        ' RadioButton1 is tested before RadioButton2. If both were ever checked, only the content
        ' branch would run.
        If RadioButton1.Checked Then
            ' Label1 (↓Select!!) sits just above the combo box docked at the bottom of Panel1 and
            ' points to it. PowderBlue marks the combo box as the place to choose a topic.
            Label1.Visible = True
            ComboBox1.BackColor = Color.PowderBlue
            ' The order of these Add calls fixes the SelectedIndex values tested under hougaku = 1
            ' (0 観葉植物 through 5 備長炭). Reorder both together.
            ComboBox1.Items.Add("観葉植物")
            ComboBox1.Items.Add("財布")
            ComboBox1.Items.Add("鏡")
            ComboBox1.Items.Add("間接照明")
            ComboBox1.Items.Add("空気洗浄機")
            ' Items.Clear left SelectedIndex at -1, and Add does not select anything. The
            ' assignment to 0 below is therefore always a change and always raises
            ' SelectedIndexChanged, even when the same label is clicked twice in a row.
            ComboBox1.Items.Add("備長炭")
            ' DropDownList stops free typing, so SelectedIndex is always one of the items added
            ' above, or -1.
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
            ' Selecting the first item raises SelectedIndexChanged, so that topic's text appears
            ' without the user opening the list.
            ComboBox1.SelectedIndex = 0
        ElseIf RadioButton2.Checked Then
            ' Red heading, then black body. Each SelectionColor applies to the text inserted after
            ' it into the now-empty box, so the colour must be set back to black before the body
            ' is written.
            RichTextBox1.Text = ""
            ' Clearing first makes the fortune replace whatever the box held, whether help text, a
            ' topic or another direction's fortune. The insertion point is then at 0 for the red
            ' heading.
            RichTextBox1.SelectionColor = Color.Red
            RichTextBox1.SelectedText = "金運" & vbCrLf & vbCrLf
            RichTextBox1.SelectionColor = Color.Black
            RichTextBox1.SelectedText = _
            "風水で、北は季節で言うと冬、自然界では水にあたります。水は財を蓄える場所で金庫や通帳を置くのに最適な場所です。" & vbCrLf & vbCrLf & _
            "貯蓄運を上げるには、北に通帳・金庫を置くのが最適です。" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Click handler for the 北西 label. It follows kita_Click step for step, and only the lit star,
    ''' the topic items and the fortune text differ. Its red heading spans two lines, 貯蓄運 and
    ''' 地位、社会運, and both are inserted before the colour returns to black.
    ''' </summary>
    Private Sub hokusei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hokusei.Click
        ' 8 = 北西. Its two topics are matched by indexes 0 and 1 under hougaku = 8.
        hougaku = 8
        kitahosi.Visible = False
        hokutouhosi.Visible = False
        higasihosi.Visible = False
        nantouhosi.Visible = False
        minamihosi.Visible = False
        nanseihosi.Visible = False
        nisihosi.Visible = False
        hokuseihosi.Visible = True
        ' Clearing before the mode test means a click in 方位別運勢表 mode also drops a list left over
        ' from content mode.
        ComboBox1.Items.Clear()

        If RadioButton1.Checked Then
            Label1.Visible = True
            ComboBox1.BackColor = Color.PowderBlue
            ' This item order fixes what SelectedIndexChanged shows under hougaku 8: index 0
            ' writes the 風水導入ガイド text and index 1 writes the cleaning text.
            ComboBox1.Items.Add("風水導入ガイド")
            ComboBox1.Items.Add("風水の基礎は掃除")
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
            ComboBox1.SelectedIndex = 0
        ElseIf RadioButton2.Checked Then
            RichTextBox1.Text = ""
            RichTextBox1.SelectionColor = Color.Red
            RichTextBox1.SelectedText = "貯蓄運" & vbCrLf & "地位、社会運" & vbCrLf & vbCrLf
            RichTextBox1.SelectionColor = Color.Black
            RichTextBox1.SelectedText = _
            "北西は主人の方位を示し、事業運、地位・社会運に影響を与えます。北西は主を表しますので、家族ではご主人が使うにもってこいの方位です。また、これから事業を始める人や会社内の地位を向上したい人、会社経営者、自営業者、個人事業主、サラリーマンでは管理職の方に最適です。" & vbCrLf & _
             "北西のラッキーカラーは白です" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Click handler for the 西 label, with the same steps as kita_Click. Its fortune heading names
    ''' two fortunes, 金運 and 恋愛運, on one red line, followed by a black body of two paragraphs.
    ''' </summary>
    Private Sub nisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nisi.Click
        ' 7 = 西. Index 0 (風水と方位) shows an image instead of text; see the Select Case under hougaku
        ' = 7.
        hougaku = 7
        kitahosi.Visible = False
        hokutouhosi.Visible = False
        higasihosi.Visible = False
        nantouhosi.Visible = False
        minamihosi.Visible = False
        nanseihosi.Visible = False
        nisihosi.Visible = True
        hokuseihosi.Visible = False
        ComboBox1.Items.Clear()

        If RadioButton1.Checked Then
            Label1.Visible = True
            ComboBox1.BackColor = Color.PowderBlue
            ComboBox1.Items.Add("風水と方位")
            ComboBox1.Items.Add("風水とは？")
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
            ' This selection raises SelectedIndexChanged with hougaku 7 and index 0, which only
            ' makes PictureBox1 visible. RichTextBox1 is not cleared, so it keeps whatever it held
            ' underneath the picture.
            ComboBox1.SelectedIndex = 0
        ElseIf RadioButton2.Checked Then
            RichTextBox1.Text = ""
            RichTextBox1.SelectionColor = Color.Red
            RichTextBox1.SelectedText = "金運、恋愛運" & vbCrLf & vbCrLf
            RichTextBox1.SelectionColor = Color.Black
            RichTextBox1.SelectedText = _
            "西は季節でいうと秋、収穫の時期です。今までの成果の恩恵を受けるときです。ですから、西は金運に最も影響を与える方位といえます。" & vbCrLf & vbCrLf & _
            "「西に黄色」これでお金を呼び込みましょう！" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Click handler for the 南西 label, with the same steps as kita_Click. In fortune mode it writes
    ''' the red heading 家族運、不動産運 and then a single body paragraph ending in one vbCrLf.
    ''' </summary>
    Private Sub nansei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nansei.Click
        ' 6 = 南西. Its four topics are matched by indexes 0 to 3 under hougaku = 6.
        hougaku = 6
        kitahosi.Visible = False
        hokutouhosi.Visible = False
        higasihosi.Visible = False
        nantouhosi.Visible = False
        minamihosi.Visible = False
        nanseihosi.Visible = True
        nisihosi.Visible = False
        hokuseihosi.Visible = False
        ComboBox1.Items.Clear()

        If RadioButton1.Checked Then
            Label1.Visible = True
            ComboBox1.BackColor = Color.PowderBlue
            ComboBox1.Items.Add("仕事運")
            ComboBox1.Items.Add("給料アップ")
            ComboBox1.Items.Add("書斎、仕事部屋アドバイス")
            ComboBox1.Items.Add("枕の方位")
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
            ' Index 0 is 仕事運, so a click on 南西 in content mode immediately shows the 仕事運 text from
            ' the hougaku 6 block.
            ComboBox1.SelectedIndex = 0
        ElseIf RadioButton2.Checked Then
            RichTextBox1.Text = ""
            RichTextBox1.SelectionColor = Color.Red
            RichTextBox1.SelectedText = "家族運、不動産運" & vbCrLf & vbCrLf
            RichTextBox1.SelectionColor = Color.Black
            RichTextBox1.SelectedText = _
            "宝くじは1,2回買っただけでは当たりません。何度も根気よく買う必要があります。そうした根気を養うには、南西に観葉植物を置くといいでしょう。南西は努力運を招く力があります。これで一攫千金間違いなし！？" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Click handler for the 南 label. Its list items and the red headings written by
    ''' SelectedIndexChanged are not identical strings, for example 浴室で健康運アップ！ in the list and
    ''' 浴室で健康運アップ as the heading. The combo handler matches by index only, so the two may differ.
    ''' </summary>
    Private Sub minami_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minami.Click
        ' 5 = 南. Its three topics are matched by indexes 0 to 2 under hougaku = 5.
        hougaku = 5
        kitahosi.Visible = False
        hokutouhosi.Visible = False
        higasihosi.Visible = False
        nantouhosi.Visible = False
        minamihosi.Visible = True
        nanseihosi.Visible = False
        nisihosi.Visible = False
        hokuseihosi.Visible = False
        ComboBox1.Items.Clear()

        If RadioButton1.Checked Then
            Label1.Visible = True
            ComboBox1.BackColor = Color.PowderBlue
            ComboBox1.Items.Add("浴室で健康運アップ！")
            ComboBox1.Items.Add("健康運ＵＰのトイレ改造術")
            ComboBox1.Items.Add("こんなトイレは健康運ダウン！トイレＮＧ集")
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
            ComboBox1.SelectedIndex = 0
        ElseIf RadioButton2.Checked Then
            RichTextBox1.Text = ""
            RichTextBox1.SelectionColor = Color.Red
            RichTextBox1.SelectedText = "人気運" & vbCrLf & "直感力、知性" & vbCrLf & vbCrLf
            RichTextBox1.SelectionColor = Color.Black
            ' The three body paragraphs are separated by single vbCrLf, so they follow each other
            ' with no blank line between them.
            RichTextBox1.SelectedText = _
            "宝くじを保管しておく方位は南が良いでしょう。宝くじを南の方位に置き、上辺を北に向けるのがコツです。南は直感力、北は金運を招く方位だからです。" & vbCrLf & _
            "また、保管する際には招き猫と一緒に入れておくとよいでしょう。山吹色のポーチの中に一緒に入れておくことをおすすめします。" & vbCrLf & _
            "宝くじ売り場は、自分の住んでいる場所から見て、南か西の方位が良いかもしれません。南は直感力や人気運、西は金運、楽しみごとを招きます。" & vbCrLf

        End If

    End Sub

    ''' <summary>
    ''' Click handler for the 南東 label. Renaming one of its three items changes only the list entry.
    ''' SelectedIndexChanged branches on the position, so the text shown for that position stays the
    ''' same.
    ''' </summary>
    Private Sub nantou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nantou.Click
        ' 4 = 南東. Its three topics are matched by indexes 0 to 2 under hougaku = 4.
        hougaku = 4
        kitahosi.Visible = False
        hokutouhosi.Visible = False
        higasihosi.Visible = False
        nantouhosi.Visible = True
        minamihosi.Visible = False
        nanseihosi.Visible = False
        nisihosi.Visible = False
        hokuseihosi.Visible = False
        ComboBox1.Items.Clear()

        If RadioButton1.Checked Then
            Label1.Visible = True
            ComboBox1.BackColor = Color.PowderBlue
            ComboBox1.Items.Add("恋愛運")
            ComboBox1.Items.Add("ビューティー運")
            ComboBox1.Items.Add("第一印象")
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
            ComboBox1.SelectedIndex = 0
        ElseIf RadioButton2.Checked Then
            RichTextBox1.Text = ""
            RichTextBox1.SelectionColor = Color.Red
            RichTextBox1.SelectedText = "恋愛運、結婚運" & vbCrLf & vbCrLf
            RichTextBox1.SelectionColor = Color.Black
            RichTextBox1.SelectedText = _
            "南東は季節でいうと初夏。風水では南東は恋愛運、結婚運に良い方位です。また、はじめてのデートや新婚旅行にも南東は吉方位です。" & vbCrLf & _
            "南東のラッキーカラーはオレンジ、イエロー、です。" & vbCrLf & _
            "南東の風通しを良くすることも恋愛運アップにつながります。こまめに窓の開け閉めをしましょう。" & vbCrLf
        End If

    End Sub
    ''' <summary>
    ''' Click handler for the 東 label. Only two items are added, so in the hougaku 3 block of
    ''' SelectedIndexChanged only indexes 0 and 1 can ever be selected.
    ''' </summary>
    Private Sub higasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles higasi.Click
        ' 3 = 東. Its two topics are 0 金運 and 1 宝くじ.
        hougaku = 3
        kitahosi.Visible = False
        hokutouhosi.Visible = False
        higasihosi.Visible = True
        nantouhosi.Visible = False
        minamihosi.Visible = False
        nanseihosi.Visible = False
        nisihosi.Visible = False
        hokuseihosi.Visible = False
        ComboBox1.Items.Clear()

        If RadioButton1.Checked Then
            Label1.Visible = True
            ComboBox1.BackColor = Color.PowderBlue
            ComboBox1.Items.Add("金運")
            ComboBox1.Items.Add("宝くじ")
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
            ComboBox1.SelectedIndex = 0
        ElseIf RadioButton2.Checked Then
            RichTextBox1.Text = ""
            RichTextBox1.SelectionColor = Color.Red
            RichTextBox1.SelectedText = "仕事運、勉強運" & vbCrLf & vbCrLf
            RichTextBox1.SelectionColor = Color.Black
            RichTextBox1.SelectedText = _
            "東の方位は季節で言うと春。まさに生命が芽吹き、生い茂る時です。風水では東の方位は仕事運、成功運、発展運に影響を与える方位です。また、勉強運もありますので受験生や資格試験生にも最適です。" & vbCrLf & vbCrLf & _
            "                  東のラッキーカラーは赤や青" & vbCrLf & _
            "また給料UPには東の方位にテレビ、ＡＶ機器、パソコンなど情報を発信するものを置きます。配置上難しい場合は、携帯電話を置いてみましょう。" & vbCrLf
        End If

    End Sub
    ''' <summary>
    ''' Click handler for the 北東 label. It adds five room names, and its fortune body is a single
    ''' line after the red 不動産運 heading.
    ''' </summary>
    Private Sub hokutou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hokutou.Click
        ' 2 = 北東. Its five room topics are matched by indexes 0 to 4 under hougaku = 2.
        hougaku = 2
        kitahosi.Visible = False
        hokutouhosi.Visible = True
        higasihosi.Visible = False
        nantouhosi.Visible = False
        minamihosi.Visible = False
        nanseihosi.Visible = False
        nisihosi.Visible = False
        hokuseihosi.Visible = False
        ComboBox1.Items.Clear()

        If RadioButton1.Checked Then
            Label1.Visible = True
            ComboBox1.BackColor = Color.PowderBlue
            ComboBox1.Items.Add("リビング")
            ComboBox1.Items.Add("玄関")
            ComboBox1.Items.Add("寝室")
            ComboBox1.Items.Add("子供部屋")
            ComboBox1.Items.Add("書斎・仕事部屋")
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
            ' Index 0 is リビング, so a click on 北東 in content mode first shows the living-room topic.
            ComboBox1.SelectedIndex = 0
        ElseIf RadioButton2.Checked Then
            RichTextBox1.Text = ""
            RichTextBox1.SelectionColor = Color.Red
            RichTextBox1.SelectedText = "不動産運" & vbCrLf & vbCrLf
            RichTextBox1.SelectionColor = Color.Black
            RichTextBox1.SelectedText = _
            "北東は不動産運を上げます。また風水では東北は鬼門です。汚れにはいっそうの注意を払う必要があります。" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Shows the topic picked in ComboBox1. The branch is chosen by hougaku, set by the last
    ''' direction label clicked, and by SelectedIndex. The SelectedIndex values follow the order in
    ''' which that label's handler added the items. An index of -1 (list just cleared) or hougaku 0
    ''' matches nothing, and only PictureBox1 is hidden.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' PictureBox1 covers the text box, and only the 西 index 0 branch shows it. Hiding it first
        ' lets every other topic's text be seen.
        PictureBox1.Visible = False

        '北
        If hougaku = 1 Then

            '観葉植物
            If ComboBox1.SelectedIndex = 0 Then

                ' Each topic first clears the box, so its text replaces the last topic's text
                ' instead of following it.
                RichTextBox1.Text = ""

                ' The eight hougaku blocks are separate If statements rather than ElseIf. hougaku
                ' holds one value during the event, so at most one outer block runs.
                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = _
                "観葉植物" & vbCrLf & vbCrLf

                ' Setting black before the body keeps the long text from inheriting red. Only the
                ' heading and its two line breaks are red. The body is one string joined with &,
                ' so it goes in as a single black insertion.
                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = _
                "観葉植物は初心者向き風水アイテム！" & vbCrLf & _
                  "幸運を運ぶ風水の基本は、家の中に旺気（よい気）を取り入れることです。" & vbCrLf & vbCrLf & _
                  "観葉植物は簡単に旺気を取り入れることができます。また、置く場所を限りませんので、初心者の方にもおすすめです！" & vbCrLf & _
                  "置いてはいけない場所は特にありません。特におすすめの場所は…" & vbCrLf & vbCrLf & _
                  "            観葉植物の置き部屋(おすすめランキング)" & vbCrLf & _
                  "●1位　玄関 " & vbCrLf & _
                  "●2位　寝室 " & vbCrLf & _
                  "●3位　トイレ " & vbCrLf & _
                  "●4位　子供部屋、 書斎・仕事部屋 " & vbCrLf & _
                  "まず、玄関は全体運を左右する最も重要な場所です。玄関に観葉植物を置くことによって、良い気を存分に呼び込むことができます。さらに、外から右側（家の中から見て左側）に観葉植物を置くと運気がさらにあがります。" & vbCrLf & _
                  "寝室に観葉植物を置くことで、仕事運アップにもつながります。また、安眠効果もあります。" & vbCrLf & _
                  "トイレは、悪い気がたまりやすい場所です。観葉植物を置いて、悪い気を旺気（よい気）に変えましょう。健康運アップにつながります。" & vbCrLf & _
                  "観葉植物を子供部屋に置くことで、子供の集中力を高めることができます。また、書斎や仕事部屋も同様に集中力アップにつながり、効率化を図ることができます。" & vbCrLf & _
                  " 悪い気がたまりやすい部屋の隅に置くと効果的!" & vbCrLf & _
                  "勉強机や仕事机に置くと集中力アップ!" & vbCrLf & _
                  "パソコン、テレビなど家電製品の近くに置くと、磁波を吸い込み運気アップ！ " & vbCrLf & vbCrLf & _
                  "さらに、願望別の方位を下記にリスト化しました。その方位に観葉植物を置くことで、あなたの望む運を上げることができます。" & vbCrLf & vbCrLf & _
                  "●北：	貯蓄運 " & vbCrLf & _
                  "●北東：	不動産運 " & vbCrLf & _
                  "●東：	仕事運、発展運 " & vbCrLf & _
                  "●南：	人気運、直感力、知性力 " & vbCrLf & _
                  "●南西：	家族運、不動産運 " & vbCrLf & _
                  "●西：	金運、恋愛運 " & vbCrLf & _
                  "●北西：	貯蓄運、事業運、地位・社会運 " & vbCrLf & vbCrLf & _
                  "植物の種類などは特に指定はありません。みなさんのお気に入りを買ってきてください。" & vbCrLf & vbCrLf & _
                  "ただし、1点だけ注意があります。それは、" & vbCrLf & vbCrLf & _
                  "▲葉がとがっていないものを選んだほうがよい。" & vbCrLf & vbCrLf & _
                  "葉がとがった観葉植物はイライラやケンカの原因になります。" & vbCrLf

                '財布
            ElseIf ComboBox1.SelectedIndex = 1 Then

                ' 財布 is index 1 because kita_Click adds it second. The item strings themselves are
                ' never compared.
                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "財布" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = _
                "お財布はお金を入れておく大事なツールです。金運アップを望むのなら、今持っているお財布を見直す必要があります。" & vbCrLf & vbCrLf & vbCrLf & _
                "・財布の状態、グレード" & vbCrLf & _
                "まず、お財布の寿命ですが2年を目安にしてください。風水では財布が2年を過ぎると金運が下降する傾向にあります。できれば毎年新しいものにすることをおススメします。2年経っていなくても表面がかすれてきたり、ボロボロになったら取り替えましょう。" & vbCrLf & vbCrLf & _
                "お財布はお金を収納する大事なツールです。表面がかすれていたり、ボロボロの財布を使っていても金運は上がりません。" & vbCrLf & vbCrLf & _
                "高価な財布は必要ないですが、あまり安いものもよくないです。ブランドにこだわる必要はありませんが、ある程度のものは買うようにしましょう。" & vbCrLf & vbCrLf & vbCrLf & _
                "・金運アップの財布の色" & vbCrLf & _
                "金運を上げるお財布の色は風水的に黄色、白、茶、ベージュ、黒がおすすめです。特に黄色は金の気をもつ色ですのでおすすめします。" & vbCrLf & vbCrLf & _
                "ただし、一口に黄色といっても様々です。純粋な黄は強すぎるのでたくさん入ってきますが、たくさん出ていきます。したがって、純粋な黄色よりも山吹色やパステルイエローなど彩度を抑えた黄色が良いでしょう。さらに、アクセントとして黄色が入っている財布も良いかもしれません。" & vbCrLf & vbCrLf & _
                "白の財布は買ってすぐには消費しないようにしましょう。しばらく経つとお金が入ってくる色です。" & vbCrLf & vbCrLf & _
                "茶やベージュは貯蓄運を上げる色です。消費癖のある人や、お金を貯めたい人には、いい色の財布でしょう。" & vbCrLf & vbCrLf & _
                "黒の財布は今の金運に満足している色です。極端なお金の入りはありませんが、その分出ていくことも少ない色です。" & vbCrLf & vbCrLf & vbCrLf & _
                "・財布の種類" & vbCrLf & _
                "風水的に財布は長財布が理想的です。折らずに入れられる長方形の財布は金運アップにつながります。可能であれば、札入れと小銭入れを両方持つことをおすすめします。さらに、長財布に鈴をつけるとより良いです。" & vbCrLf & vbCrLf & vbCrLf & _
                "・財布の中にレシートは入れない(お札は下向きに)" & vbCrLf & _
                "まず、財布の中身は常に整理整頓しておきましょう。不必要なカード類はできるだけなくし、レシートを財布の中に入れっぱなしもＮＧです。中身がごちゃごちゃした財布は金運は逃げていきます。整理されたシンプルな財布を心がけましょう。" & vbCrLf & vbCrLf & _
                "また、お金の入れ方もきちんとしましょう。お札は揃えて入れるのは常識です。また、お金の向きは下向きが良いです。お金が上向きになっていると、お金が出ていくことを意味します。" & vbCrLf


                '鏡
            ElseIf ComboBox1.SelectedIndex = 2 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "鏡" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = _
                "鏡は扱い方によっては、プラスにもマイナスにもなります。基本的には旺気（よい気）を引きつける力がありますが、逆に跳ね返す力もあります。取扱いには十分に注意してください。" & vbCrLf & vbCrLf & _
                "ＮＧな鏡の扱い方" & vbCrLf & _
                "鏡が汚れている、曇っている。" & vbCrLf & vbCrLf & _
                "▲玄関から入って正面にある。 " & vbCrLf & _
                "▲寝室に大きな鏡がある。 " & vbCrLf & _
                "▲子供部屋の勉強机から見える位置に鏡がある。" & vbCrLf & vbCrLf & _
                "鏡はビューティー運を左右します。特に、洗面所の鏡はいつもピカピカにしておきましょう。" & vbCrLf & _
                "玄関から入って正面に鏡があるのはＮＧです。せっかく入った旺気（よい気）を跳ね返す効果があります。" & vbCrLf & _
                "寝室に大きな鏡があると、愛情運をダウンさせます。やめましょう。" & vbCrLf & _
                "子供の勉強机から見える位置に鏡があると、集中力が欠けた子供になってしまいます。置くのなら机から見えない位置に。" & vbCrLf & vbCrLf & _
                "ＯＫ！な鏡の扱い方" & vbCrLf & _
                "鏡がいつもピカピカにしてある。 " & vbCrLf & vbCrLf & _
                "●玄関から入って右側に鏡がある。 " & vbCrLf & _
                "●太陽の方角に向けて置いてある。 " & vbCrLf & _
                "●鏡がキレイな状態ですと、その部屋の気もキレイになります。また、洗面所の鏡がキレイだと、ビューティー運アップにもつながります。" & vbCrLf & _
                "●玄関から入って右手に鏡は吉です。気の流れがスムーズになり、旺気（よい気）を家の中に誘導しやすくなります。観葉植物を置いても同様の効果が。" & vbCrLf & _
                "●太陽の方角に向けられてた鏡も○。太陽からの良い気を引きつける力があります。" & vbCrLf


                '間接照明
            ElseIf ComboBox1.SelectedIndex = 3 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "間接照明" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = _
                "お部屋の中を明るくすることは、幸運を運ぶ風水の基本です。" & vbCrLf & _
                 "まず、あなたができることはお部屋の電球や蛍光灯を明るく、新しいものに取り替えることです。それだけでも、運気は上がります。" & vbCrLf & _
                 "さらに、おすすめなのが、間接照明。間接照明のやさしい光は、幸運を呼ぶ力があります。" & vbCrLf & vbCrLf & _
                "                間接照明のNG!置き部屋()" & vbCrLf & _
                "▲トイレ" & vbCrLf & _
                  "▲キッチン" & vbCrLf & _
                  "トイレは水の気が強い場所ですので、火の気とは相性が合いません。避けましょう。また、火を扱うキッチンもNGです。火の気が強くなりすぎます。" & vbCrLf & vbCrLf & _
                  "                間接照明の置き部屋(おすすめランキング)" & vbCrLf & _
                  "●1位　寝室 " & vbCrLf & _
                  "●2位　玄関 " & vbCrLf & _
                  "●3位　リビング " & vbCrLf & vbCrLf & _
                  "寝室に間接照明はおすすめです。風水的にもよいですし、安眠効果があります。よく、部屋を真っ暗にして寝る人がいますが、あまりおすすめはできません。間接照明の淡い光で眠るか、豆電球を点けて寝るようにしましょう。寝室に間接照明を置くことで仕事運がアップします。" & vbCrLf & _
                  "玄関の間接照明も◎。玄関は良い気を運んでくる大事な場所ですので、ここを明るくしておくことは良いことです。まずは、玄関の蛍光灯を新しいものに取り換え、夜は間接照明でライトアップしておきましょう。玄関の間接照明は全体運アップにつながります。" & vbCrLf & _
                  "リビングは家族があつまる場所です。ここに間接照明を置くことで家族運アップにつながります。リビングはリラックスする空間ですので、明るい色は避け、落ち着けるライトにすると良いでしょう" & vbCrLf

                '空気洗浄機
            ElseIf ComboBox1.SelectedIndex = 4 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "空気洗浄器" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = _
                "幸運を呼ぶ風水の基本は、空気がキレイなこと。空気清浄機を使って、悪い気をキレイな新鮮な気に変えましょう。" & vbCrLf & _
                "空気清浄機を置く場所は、あなたが過ごす時間が最も長い場所がいいでしょう。置く方位は気にする必要はありません。" & vbCrLf & vbCrLf & _
                "おすすめは、" & vbCrLf & vbCrLf & _
                "●寝室" & vbCrLf & _
                "●リビング" & vbCrLf & _
                "●書斎・仕事部屋" & vbCrLf & vbCrLf & _
                "家でタバコを吸う人は空気清浄機は必須です。タバコの煙は部屋の空気を汚すので、風水的にＮＧです。また、周りの人にも迷惑がかかりますので、脱臭機能付きのものを買うようにしましょう" & vbCrLf & _
                "空気清浄機の選び方最近の空気清浄機には、加湿機能やマイナスイオン、脱臭機能付きのものがあります。用途に合わせて機能を選びましょう。マイナスイオン付きのものは、癒し効果もありますので、おすすめです。" & vbCrLf & _
                "空気清浄機の性能そのものの差は、大してありません。また、デザインによる性能の差はありませんので、お気に入りのデザインを買うようにしましょう。" & vbCrLf & _
                "色は無難に白がおすすめです。黒は風水ではあまり良くない色なので避けましょう。また、水の取り換えはきちんと行ってください。汚い水をそのままにしておくと、かえって逆効果になります。" & vbCrLf


                '備長炭
            ElseIf ComboBox1.SelectedIndex = 5 Then

                ' 備長炭 at index 5 is the last item kita_Click adds. No other hougaku block tests an
                ' index this high, because no other direction adds more than five items.
                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "備長炭" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = _
                "備長炭は気を清浄化してくれる優れものです。" & vbCrLf & _
                 "備長炭は気を清浄化してくれるばかりでなく、マイナスイオンを発生させますので、リラックス効果もあります。" & vbCrLf & vbCrLf & _
                 "ただし、注意点が1つ。それは備長炭を置くときに、必ず和紙に包んだり、かごに入れて置くこと。炭をそのまま置くのは、気のバランスを崩すのでＮＧ。絶対に避けて下さい。" & vbCrLf & vbCrLf & _
                 "               備長炭のおすすめの置き部屋" & vbCrLf & _
                 "●寝室 " & vbCrLf & _
                  "●子供部屋 " & vbCrLf & _
                  "●書斎・仕事部屋 " & vbCrLf & _
                  "●トイレ " & vbCrLf & vbCrLf & _
                  "備長炭は、気を清浄化するので寝室に適しています。また、勉強部屋や書斎・仕事部屋に置くことで集中力がアップします。" & vbCrLf & _
                  "注意したいのがトイレ。備長炭を置く際には、必ず和紙やかごなどに入れて置いてください。さらに、その入れ物も明るめの方がよいでしょう。原色は避け、パステル調のものを使ってください。最悪なのが、白の入れ物。トイレはモノトーンを嫌いますので、黒い炭に白い入れ物はＮＧです。" & vbCrLf & vbCrLf & _
                   "                備長炭の効果的な置き場所" & vbCrLf & _
                  "●部屋の隅 " & vbCrLf & _
                  "●パソコンやテレビなど電化製品の近く " & vbCrLf & _
                  "部屋の隅に備長炭を置くのは効果的です。悪い気を旺気（よい気）に変える力があります。" & vbCrLf & _
                  "また、観葉植物と同様、備長炭もパソコンやテレビなどの電化製品の近くに置くと効果的です。家電からの磁気を吸い込むちからがあります。" & vbCrLf

            End If

        End If

        '北東
        If hougaku = 2 Then

            'リビング
            If ComboBox1.SelectedIndex = 0 Then

                ' Indexes 0 to 4 follow the order hokutou_Click adds them: リビング, 玄関, 寝室, 子供部屋,
                ' 書斎・仕事部屋.
                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "リビング" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = "リビングは家の中で、家族運に最も影響を与える場所です。　リビングをどう扱うかによってあなたの家族運は決まります。" & vbCrLf & vbCrLf & _
                           "リビング風水の基本は清潔、日当たり、リラックスです。常に清潔を心がけ、リラックスできる空間を演出しましょう。" & vbCrLf & vbCrLf & _
                           "リビングは家族の調和を促すだけでなく、ここでくつろぐことによって癒され、1日の生活で失った英気を養う場でもあります。" & vbCrLf & vbCrLf & _
                           "ですから、リビングが雑然としていて居心地の悪い場所だと、生活の中で失った運の補充ができなくなります。" & vbCrLf & vbCrLf & _
                           "                リビングのＮＧ風水" & vbCrLf & vbCrLf & _
                           "▲厚手のカーテン。 " & vbCrLf & _
                           "▲だいぶ前の雑誌や新聞が置いてある。" & vbCrLf & _
                           "▲家電製品がいっぱい。 " & vbCrLf & _
                           "▲赤いソファ。 " & vbCrLf & _
                           "▲ソファベッドで寝ている。 " & vbCrLf & vbCrLf & _
                           "リビングで厚手のカーテンは家族内の空気を重くしがちです。明るい色のコットン製、薄手の生地のカーテンに取り替えましょう。使うのなら寝室に。" & vbCrLf & _
                           "古い雑誌や新聞は陰の気を持っていますので、リビングには絶対に置かないこと。発展運やチャンスを逃すことになります。" & vbCrLf & _
                           "家電製品は気を乱す原因になりますので、少なめにしましょう。無理な場合は、家電製品のそばに観葉植物や備長炭を置くと◎。" & vbCrLf & _
                           "赤いソファは気のバランスを乱しますので、リビングには不向きです。革製のソファも同様。どうしても使う場合は、明るめのクッションを偶数個置いてください。" & vbCrLf & _
                           "ソファとベッド両方使えるソファベッドですが、リビングでの使用はどちらかに限定して使用してください。リビングの昼の気と、ベッドの夜の気が混同すると運勢は全体的に下がります" & vbCrLf

                '玄関
            ElseIf ComboBox1.SelectedIndex = 1 Then

                ' 玄関 is index 1 in hokutou_Click's list. The body mixes ▲ lines for what to avoid
                ' and ● lines for what to do, each ended by vbCrLf, with double breaks between the
                ' paragraphs.
                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "玄関" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = "玄関は家の中で最も重要な場所と言われています。" & vbCrLf & vbCrLf & _
                "その家の運気は玄関で決まるといっても過言ではありません。" & vbCrLf & _
                "幸運の気は玄関を通って家に入ります。幸運が入りやすい玄関にしておけば、その家にはツキがどんどん入り込み、家族を幸せにしてくれます。" & vbCrLf & vbCrLf & _
                "玄関しだいで財運や健康運などよい気がたくさん舞い込むようになります。" & vbCrLf & vbCrLf & _
                "運気を呼び込む玄関にするには、いつもきちんと整理整頓を心がけ、清潔に掃除をしましょう。不要なものが置かれていたり、靴が何足も並んでいる玄関だと、運気がダウンしてしまいます。" & vbCrLf & vbCrLf & _
                "また、玄関は外からの気を入れる場所ですので、よい気だけでなく、悪い気も入れてしまう可能性があります。しかし、玄関ほど風水の影響を受ける場所もありませんので、やり方次第ではかなりの幸運を招くことができます。" & vbCrLf & vbCrLf & _
                "以下の記事を参考にして、家全体を風水で幸運にしましょう！" & vbCrLf & vbCrLf & vbCrLf & _
                "                玄関のNG!" & vbCrLf & _
                "▲風水ぬいぐるみや人形が置いてある。" & vbCrLf & _
                "▲靴が出しっぱなしになっている。 " & vbCrLf & _
                "▲ドライフラワーが飾られている。 " & vbCrLf & _
                "▲犬の置物が置いてある。 " & vbCrLf & _
                "▲汚れた水の水槽が置いてある。 " & vbCrLf & _
                "▲ゴルフバック、子どもの遊び道具が置いてある。 " & vbCrLf & _
                "▲表札がない。 " & vbCrLf & vbCrLf & _
                "玄関での最もNGはぬいぐるみや人形が置いてあることです。ぬいぐるみや人形は旺気（よい気）を吸い取ってしまう力があります。運を呼び込む玄関にぬいぐるみや人形は絶対に避けて下さい" & vbCrLf & vbCrLf & _
                "靴が出しっぱなしなのもNGです。玄関はその家の主人の運を示す場所です。そこに靴が出しっぱなしになっていると、ご主人の額を靴で踏んでいることになり、ご主人の運自体が頭打ちになってしまいます。はかない靴はきちんと収納しましょう。" & vbCrLf & _
                "ドライフラワーは死花です。そこにこもっている陰の気が入ってきた旺気（よい気）を消してしまいます。" & vbCrLf & _
                "犬の置物も玄関に置いてはいけません。犬は変化の象徴を持っていますので、気の入り口である玄関には不向きです。トラブルや家族げんかを招きます。" & vbCrLf & _
                "玄関は気の入り口ですので、できるだけ広く保ちたいものです。場所をとるゴルフバックや子供の遊び道具は玄関に置かないようにしましょう。こうしたものは物置に収納してください。" & vbCrLf & _
                "一人暮らしでありがちなのが表札を出していないこと。表札がないことは主人不在を表しますので絶対にＮＧ。おすすめは木の表札です。男性がいる家なら白系のタイル。女性だけの場合は白、ピンク系のタイルでもＯＫです。" & vbCrLf & vbCrLf & vbCrLf & _
                "幸運を招く！玄関　風水術キレイで、広く、明るい玄関。 " & vbCrLf & vbCrLf & _
                "●靴がきちんと整理されている。 " & vbCrLf & _
                "●外から入って右手（家から見て左）に鏡がある。 " & vbCrLf & _
                "●観葉植物がある。 " & vbCrLf & _
                "●白い箱に靴を収納。 " & vbCrLf & _
                "●電球が明るい。間接照明がある。 " & vbCrLf & vbCrLf & _
                "良い玄関の条件は、「キレイで、広く、明るい」こと。こまめに掃除や整理整頓をかかさずに。また、電球が暗い場合はすぐに新しいものに取り替えてください。" & vbCrLf & vbCrLf & _
                "ちらかっている玄関には幸運は訪れません。脱いだらきちんと揃える習慣をつけましょう。" & vbCrLf & vbCrLf & _
                "家の外から見て右（家の中から見て左）に鏡があると◎。気の流れがスムーズになり、旺気（よい気）を家の中に誘導しやすくなります。どうしても右に置けない場合は観葉植物でもＯＫ。" & vbCrLf & vbCrLf & _
                "観葉植物は風水のラッキーアイテムです。陰の気を陽の気に変える力があります。外から見て右側（家の中から見て左側）におけば効果倍増！" & vbCrLf & vbCrLf & _
                "靴を収納する際には白い箱に入れておくと運勢がアップします。箱がない場合は、白い布でもＯＫです。" & vbCrLf & vbCrLf & _
                "玄関は明るさが大事です。とくに日があまり当たらない家の玄関は気をつけてください。新しい、明るめの電球に取り替えることをおすすめします。また、間接照明も◎。運気が上がるのみならず、玄関がオシャレになって一石二鳥。" & vbCrLf

                '寝室
            ElseIf ComboBox1.SelectedIndex = 2 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "寝室" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = "寝室は家の中で玄関の次に重要な場所と言われています。" & vbCrLf & vbCrLf & _
                "寝室は主にその人の全体運に影響を与えます。また、仕事運、事業運にも影響を与える場所です。寝室をどう扱うかによって全体運、仕事運、事業運は決まります。" & vbCrLf & vbCrLf & _
                "寝室風水の基本は寝室を清潔にすることです。人間は眠ることで1日の悪い気を取り除き、新しい気を取り入れます。悪い気を取り除く寝室が汚れているようでは、全体運、仕事運、事業運はアップしません。" & vbCrLf & vbCrLf & _
                "まずは、寝室をキレイに掃除しましょう。また、掃除をした後は、しばらく窓を開けて新しい気を取り入れるのも効果的です。さらに、寝具も見直しましょう。汚れているものはすぐに洗濯をしたり、新しいものに取り替えましょう。" & vbCrLf & vbCrLf & _
                "よくみかける寝室のNG風水をピックアップしてみました。どれもありがちな光景ですが、仕事運・事業運アップには良くないものです。どれもすぐに解決できますので、改善してみてください。" & vbCrLf & vbCrLf & _
                "▲寝室にほこりがたまっている、カーテンが汚れている。 " & vbCrLf & _
                "▲真っ暗な部屋で眠っている。 " & vbCrLf & _
                "▲枕もとがぬいぐるみでいっぱい。 " & vbCrLf & _
                "▲カーテンが1枚しかない。 " & vbCrLf & _
                "▲ドライフラワーが置いてある。 " & vbCrLf & vbCrLf & _
                "寝室の灯りを完全に消して寝るのは風水的にはＮＧです。豆電球や間接照明、ルームライトをつけて寝るようにしましょう。" & vbCrLf & _
                "枕もとがぬいぐるみでいっぱい。女の子の寝室にありがちな光景ですが、これも風水的には良くありません。小さいぬいぐるみをたくさん飾るのは運気を逃す原因になります。どうしても置きたい場合は大きめのぬいぐるみを2～3個程度置くようにしましょう。" & vbCrLf & _
                "寝室には二重のカーテンをかけましょう。一重のカーテンだと旺気もさっ気も窓から流れてしまいます。熟睡効果もありますので、寝室のカーテンは厚手のものを使いましょう。また、まめに洗ってきれいな状態を保って下さい。季節ごとにカーテンを取換えるのもおすすめです。" & vbCrLf & _
                "ドライフラワーは死んだ花ですので逆効果です。" & vbCrLf & vbCrLf & _
                "ただし、寝室に" & vbCrLf & _
                "●生花" & vbCrLf & _
                "●観葉植物" & vbCrLf & vbCrLf & _
                "を置くのは◎。アロマテラピーグッズで香りを加えるとさらに効果的です。" & vbCrLf

                '子供部屋
            ElseIf ComboBox1.SelectedIndex = 3 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "子供部屋" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = "子供部屋は、その名の通り子供の運命を左右する大事な部屋です。ちょっとした風水の工夫で、子供の成長を大きく促します。" & vbCrLf & _
                "良い子供部屋の条件は、「風通しがよく、明るく、シンプル」なことです。部屋をきちんと整理し、シンプルな部屋づくりを心がけて下さい。" & vbCrLf & _
                "ただし、いくら散らかっているからといって、親が子供の部屋を掃除するのはＮＧです。まず、「キレイな部屋はこう！」と見本を見せてあげて、後は子供が自主的に整理するように促しましょう。" & vbCrLf & vbCrLf & vbCrLf & _
                "                幸運を招く!よい子供部屋の作り方" & vbCrLf & vbCrLf & _
                "●机が北、東を向いている。 " & vbCrLf & _
                "●枕は東枕。 " & vbCrLf & _
                "●机はシンプルな木製。 " & vbCrLf & _
                "●勉強空間と遊びの空間が分けられている。 " & vbCrLf & _
                "●観葉植物が置いてある。 " & vbCrLf & vbCrLf & _
                "まず、1番重要なのが机の向きです。ベストは北。北向きの机は集中力を高め、成績向上が見込めます。窓がないとさらに良いです。学者、弁護士、医者を目指すなら絶対にこの位置！北が難しい場合は、東でもＯＫ。特に長男の机が東にあると良いです。" & vbCrLf & vbCrLf & vbCrLf & _
                "                NGな机の向きは" & vbCrLf & _
                "▲西" & vbCrLf & _
                "▲南。" & vbCrLf & vbCrLf & _
                "西や南向きの机は落ち着いて勉強ができない作用があります。" & vbCrLf & vbCrLf & vbCrLf & _
                "                GOODな枕の向き" & vbCrLf & _
                "●東枕" & vbCrLf & vbCrLf & _
                "育ち盛りの子供は、東枕が最適。成長を促し、伸び伸び育ちます。東枕が難しいようなら、北枕もＯＫ。一見、縁起が悪そうですが、風水では北枕は安眠効果があり良いものです。" & _
                "大人でも北枕は金運アップにつながり、商売繁盛、財産形成などに最適。" & vbCrLf & vbCrLf & vbCrLf & _
                "                NGな枕の向きは" & vbCrLf & _
                "▲南枕。" & vbCrLf & vbCrLf & _
                "南枕は熟睡できないので、いつも、イライラしたりボーっとした子供に育ってしまいます。" & vbCrLf & vbCrLf & vbCrLf & _
                "勉強机はシンプルな木製が良いです。キャラクターの机や派手な色の机は避けて下さい。集中力が欠けてしまいます。" & vbCrLf & _
                "勉強の空間と遊びの空間は必ず分けて下さい。机の周囲に遊び道具を置くと勉強の妨げになります。" & vbCrLf & _
                "観葉植物は集中力ＵＰにつながります。机の上や、ＴＶの横に置くと、自然と視界に入って、効果が倍増！" & vbCrLf

                '書斎
            ElseIf ComboBox1.SelectedIndex = 4 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "書斎・仕事部屋" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = "書斎・仕事部屋は文字通り仕事運に影響を与える場所です。" & vbCrLf & vbCrLf & _
                "良い書斎、仕事部屋の条件は落ち着けて、静かな場所であること。小さなお子さんがいる家庭では難しいかもしれませんが、できるだけ「静かさ」と「落ち着ける」空間を作る工夫をしてみてください。" & vbCrLf & _
                "また、湿度、温度、風通しにも注意を払ってください。直射日光が入るよりも、適度な日差しが入る程度が良いです。もちろん、湿度や風通しにも気をつかってください。" & vbCrLf & vbCrLf & _
                "方位としては南東がベストです。ただし、どの方位も工夫次第でよくなりますので、南東にそれほどこだわる必要はないと思います。" & vbCrLf & vbCrLf & _
                "例えば、西でしたら西日が入りますので遮光性の高いカーテンをしたり、北でしたら冬は暖房機器を充実させたり（夏は涼しいのでベスト）など工夫次第でよい環境が作れます。" & vbCrLf & vbCrLf & vbCrLf & _
                "                書斎・仕事部屋におすすめのインテリア" & vbCrLf & vbCrLf & _
                "●パソコンのそばに備長炭を置く。 " & vbCrLf & _
                "●仕事中、読書中には自然の音を入れたＣＤを。 " & vbCrLf & _
                "●観葉植物を置くと運気ＵＰ。 " & vbCrLf & _
                "●カーテンはグリーンや青系を。 " & vbCrLf & vbCrLf & _
                "パソコンなどのＡＶ機器のそばには備長炭を置くことをおすすめします。備長炭は機器から発生する電磁波を吸い込む力がありますので、気を清浄化します。" & vbCrLf & _
                "仕事中や読書中には、自然の音を取り入れたＣＤを聴くと運気がアップします。特におすすめなのが川の音。そもそも水の音には癒し効果がありますので、リラックスして仕事や読書ができます。" & vbCrLf & _
                "ただし、昼食後のＣＤはＮＧ。眠くなる可能性が高いからです。" & vbCrLf & _
                "仕事部屋に観葉植物を置くのも◎。一概に書斎や仕事部屋は無機質になりがちです。植物の気を取り入れて癒し効果を図りましょう。" & vbCrLf & _
                "カーテンはグリーン系や青がおすすめです。カーテンをグリーンや青にすることで、部屋全体が落ち着いた雰囲気になり、作業効率が上がります。" & vbCrLf

            End If

        End If

        '東
        If hougaku = 3 Then

            'リビング
            If ComboBox1.SelectedIndex = 0 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "リビング" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = "リビングは家の中で、家族運に最も影響を与える場所です。　リビングをどう扱うかによってあなたの家族運は決まります。" & vbCrLf & vbCrLf & _
                           "リビング風水の基本は清潔、日当たり、リラックスです。常に清潔を心がけ、リラックスできる空間を演出しましょう。" & vbCrLf & vbCrLf & _
                           "リビングは家族の調和を促すだけでなく、ここでくつろぐことによって癒され、1日の生活で失った英気を養う場でもあります。" & vbCrLf & vbCrLf & _
                           "ですから、リビングが雑然としていて居心地の悪い場所だと、生活の中で失った運の補充ができなくなります。" & vbCrLf & vbCrLf & _
                           "                リビングのＮＧ風水" & vbCrLf & vbCrLf & _
                           "▲厚手のカーテン。 " & vbCrLf & _
                           "▲だいぶ前の雑誌や新聞が置いてある。" & vbCrLf & _
                           "▲家電製品がいっぱい。 " & vbCrLf & _
                           "▲赤いソファ。 " & vbCrLf & _
                           "▲ソファベッドで寝ている。 " & vbCrLf & vbCrLf & _
                           "リビングで厚手のカーテンは家族内の空気を重くしがちです。明るい色のコットン製、薄手の生地のカーテンに取り替えましょう。使うのなら寝室に。" & vbCrLf & _
                           "古い雑誌や新聞は陰の気を持っていますので、リビングには絶対に置かないこと。発展運やチャンスを逃すことになります。" & vbCrLf & _
                           "家電製品は気を乱す原因になりますので、少なめにしましょう。無理な場合は、家電製品のそばに観葉植物や備長炭を置くと◎。" & vbCrLf & _
                           "赤いソファは気のバランスを乱しますので、リビングには不向きです。革製のソファも同様。どうしても使う場合は、明るめのクッションを偶数個置いてください。" & vbCrLf & _
                           "ソファとベッド両方使えるソファベッドですが、リビングでの使用はどちらかに限定して使用してください。リビングの昼の気と、ベッドの夜の気が混同すると運勢は全体的に下がります" & vbCrLf
            End If

            '金運
            If ComboBox1.SelectedIndex = 0 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "金運" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = _
                 "金運アップには西、北の方位、キッチンをよくする必要があります。" & vbCrLf & vbCrLf & _
                "●全方位まんべんなく掃除をした後、西、北を重点的に掃除をし、ピカピカにする" & vbCrLf & _
                 "●キッチンを掃除する" & vbCrLf & _
                 "●西のラッキーカラーであるイエロー、北のラッキーカラーであるグリーン（男性）、" & vbCrLf & _
                 "　ピンク（女性）、白（男女）をアクセントとして置く " & vbCrLf & _
                 "●北に通帳、金庫を置く " & vbCrLf & _
                 "●収納の仕方を見直す" & vbCrLf & vbCrLf & vbCrLf & _
                 "                    ・掃除について" & vbCrLf & _
                "▲西、北だけ掃除するのはNGです。" & vbCrLf & vbCrLf & _
                "キッチンはその家全体の金運を支配します。全体をまんべんなくキレイにし、調理器具などもピカピカにしてください。三角コーナーも清潔さを保つことが大切です。" & vbCrLf & vbCrLf & _
                "「掃除は心の掃除」といいます。掃除をすることで運勢はよくなります。" & vbCrLf & vbCrLf & _
                "1回や2回の掃除では大きな金運はやってきません。こまめに掃除をし習慣にすることで、持続的な金運アップにつながります。" & vbCrLf & vbCrLf & vbCrLf & _
                "                    ・インテリアについて" & vbCrLf & _
                "西は主にお金を呼び込む方位ですが、西ばかり重視すると、お金が入ってきてもすぐに出て行ってしまいます。貯蓄運を上げるには、北に通帳・金庫を置くのが最適です。" & vbCrLf & vbCrLf & _
                "お金を保管する際には財布をそのまま置くのではなく、金庫や竹の箱など、お金をできるだけ暗くして保管するのがポイントです。また、金庫や箱の中に通帳もいれておくといいでしょう。" & vbCrLf & vbCrLf & _
                "金庫や箱の中は常に整理整頓しておいてください。" & vbCrLf & vbCrLf & _
                "▲お金は煩雑は場所を嫌いますので、せっかく北に保管してもちらかっていては効果半減　です。" & vbCrLf & vbCrLf & _
                "また、お金や通帳は山吹色のポーチにいれて保管するとさらに効果的です。山吹色がない場合は白でも結構です。" & vbCrLf & vbCrLf & vbCrLf & _
                 "                    ・収納の仕方について" & vbCrLf & _
                "貯蓄運を上げるには収納の仕方もカギになります。まずは、タンスやクローゼットにある衣服を見直すことです。" & vbCrLf & vbCrLf & _
                "▲引出しいっぱいに服が収納されていたり、隙間なくハンガー収納されているのは一番良　くないです。" & vbCrLf & vbCrLf & _
                "衣服はなかなか捨てられないものですが、ここは思い切って捨てましょう。1年着ない服は、その後も着ることはないです。本当に必要な衣服だけ残し、あとはさっぱりと捨ててしまいましょう。" & vbCrLf & vbCrLf & _
                "机や書斎がある人は同様に書類も処分しましょう。ちょっと隙間があるくらいの方が、収納としては優れています。" & vbCrLf & vbCrLf & _
                "また、かご収納を増やすのも金運アップの一つの手段です。かごの網目は土の気を持ち、金運を落ち着かせます。無駄な出費を減らす効果があるといえるでしょう。" & vbCrLf & vbCrLf & vbCrLf & _
                 "                    ・その他" & vbCrLf & _
                "思い切って古いインテリアを新しくすることも金運アップにはかかせません。タンスやクローゼットはなかなか買い替えが難しいものですが、古いものを使っていても運気は停滞します。" & vbCrLf & vbCrLf & _
                "西は恋愛運アップにもつながる方位です。西をキレイに掃除したり、イエローのアクセントをインテリアでつけたりすると、金運とともに恋愛運も上昇します。" & vbCrLf
                '宝くじ
            ElseIf ComboBox1.SelectedIndex = 1 Then

                ' 宝くじ is the second item added by higasi_Click.
                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "宝くじ" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = "南に保管、招き猫、売り場は南か西、何度もチャレンジするには南西に観葉植物" & vbCrLf & vbCrLf & vbCrLf & _
                          "                    ・保管について" & vbCrLf & _
                           "宝くじを保管しておく方位は南が良いでしょう。宝くじを南の方位に置き、上辺を北に向けるのがコツです。南は直感力、北は金運を招く方位だからです。" & vbCrLf & vbCrLf & _
                           "保管する際には招き猫と一緒に入れておくとよいでしょう。山吹色のポーチの中に一緒に入れておくことをおすすめします。" & vbCrLf & vbCrLf & vbCrLf & _
                           "                    ・その他" & vbCrLf & _
                           "宝くじ売り場は、自分の住んでいる場所から見て、南か西の方位が良いかもしれません。南は直感力や人気運、西は金運、楽しみごとを招きます。" & vbCrLf & vbCrLf & _
                           "最後に、宝くじは1.2回買っただけでは当たりません。何度も根気よく買う必要があります。そうした根気を養うには、南西に観葉植物を置くといいでしょう。南西は努力運を招く力があります。" & vbCrLf

            End If

        End If

        '南東
        If hougaku = 4 Then

            '恋愛運
            If ComboBox1.SelectedIndex = 0 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "恋愛運" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = _
                 "恋愛運アップには南東の方位、西の方位を良くする必要があります。" & vbCrLf & _
                 "初デートや新婚旅行に南東は◎、西も恋愛運を招きます。" & vbCrLf & vbCrLf & _
                 "●全方位まんべんなく掃除した後、南東や西を重点的に掃除し、ピカピカにする" & vbCrLf & _
                 "●浴室を掃除する" & vbCrLf & _
                 "●南東のラッキーカラーであるオレンジやイエロー、西のラッキーからであるイエロー    や白のインテリアをアクセントとして置く" & vbCrLf & _
                 "●恋愛運アップのラッキーカラーであるピンクを取り入れる" & vbCrLf & _
                 "●南東方向の風通しを良くする" & vbCrLf & vbCrLf & vbCrLf & _
                 "                ・掃除について" & vbCrLf & _
                 "▲南東、西だけ掃除するのはNGです。" & vbCrLf & vbCrLf & vbCrLf & _
                 "                ・浴室について" & vbCrLf & _
                 "家の中で恋愛運に最も影響を与える場所は浴室です。浴室は1日の悪い気を洗い流す場所です。" & vbCrLf & vbCrLf & _
                 "▲浴室が汚れているようでは、悪い気を流しきれず、恋愛運はアップしません。" & vbCrLf & vbCrLf & _
                 "浴室をキレイにしましょう。また、浴室は湿気がたまりやすい場所ですので、窓を開けて換気を必ずしましょう。マンションなどで窓がない場合は、換気扇をつねに回しておきましょう。" & vbCrLf & _
                 "浴室で1番大切なのは換気です。浴室は一番湿気がたまりやすいところです。ですから、お風呂にはいったら十分な換気をする必要があります。1時間くらいは換気するようにしましょう。特に、マンションなど窓がない浴室は、十分な換気をする必要があります。" & vbCrLf & _
                 "" & vbCrLf & _
                "▲お風呂に入った後は、残り湯を必ず流しましょう。残り湯があると、水の力を停滞させ　ることになり、恋愛運ダウンにつながります。" & vbCrLf & vbCrLf & _
                "また、浴室に鏡がある場合は、その鏡を常にピカピカにしておきましょう。鏡は浴室内の気の流れを良くし、速める効果もあります。" & vbCrLf & vbCrLf & _
                "シャンプーやリンスはじか置きせず、きちんと棚などに収納しましょう。さらに、陶器製のものやガラス製のボトルに移し替えると運気が上がります。お気に入りのボトルを探してみましょう。" & vbCrLf & vbCrLf & _
                "バスマットも運気アップの秘訣です。黒やグレーなどの暗い色は避けて、ピンク、ブルー、グリーンなどのパステル系を選びましょう。" & vbCrLf & vbCrLf & _
                "また、お風呂に入る時は、柑橘系の入浴剤を入れることをおすすめします" & vbCrLf & vbCrLf & vbCrLf & _
                "                ・ラッキーカラーについて" & vbCrLf & _
                "南東のラッキーカラーはオレンジ、イエロー、西のラッキーカラーはイエロー、白です。イエローは両方に共通する色ですので恋愛運には適しています。ただし、原色に近い黄色を選ぶより、パステルカラーのちょっと淡いイエローを選んだほうがよいでしょう。" & vbCrLf & vbCrLf & vbCrLf & _
                 "                ・ピンクについて" & vbCrLf & _
                "恋愛運アップのラッキーカラーはピンクです。ピンクほど恋愛運を上昇させる色は他にないでしょう。" & vbCrLf & vbCrLf & _
                "手軽にできる恋愛運アップの秘訣は、いつも持ち歩いているグッズにピンク色のものを追加することです。" & vbCrLf & _
                "また、原色の濃いピンクよりは、パステル調の淡いピンクのほうが効果的です。全てがピンクの必要はなく、ワンポイントで使うだけでも効果はあります。" & vbCrLf & vbCrLf & _
                "▲赤は恋愛に良さそうな色ですが、情熱的で盛り上がるのも早い反面、冷めるのも早いと　されています。" & vbCrLf & vbCrLf & vbCrLf & _
                  "                ・風通しについて" & vbCrLf & _
                "南東の風通しを良くすることも恋愛運アップにつながります。こまめに窓の開け閉めをしましょう。" & vbCrLf & vbCrLf & vbCrLf & _
                "                ・その他" & vbCrLf & _
                "西は金運アップにもつながる方位です。西をキレイに掃除したり、イエローのアクセントをインテリアでつけたりすると、恋愛運とともに金運も上昇します。" & vbCrLf & vbCrLf & _
                "                ・片思いから両思いになれる風水術" & vbCrLf & _
                "好きな人の名前の書いた紙を、ピンクの紙に包んでバックに入れるか、定期券入れや財布に入れるとよいでしょう。ちなみに、黒や茶、青の紙に包むと逆効果です。" & vbCrLf & vbCrLf & _
                "                ・長く付き合える風水術" & vbCrLf & _
                "室内のインテリアを淡いピンクで揃えると効果的です。難しい場合は、ワンポイントで使ってもよいでしょう。さらに、ローズマリーのアロマセラピーをやると効果倍増。入浴剤もローズマリーが良いでしょう。" & vbCrLf

                'ビューティー運
            ElseIf ComboBox1.SelectedIndex = 1 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "ビューティー運" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = "洗面所を掃除することが恋愛運アップにつながります。" & vbCrLf & _
                "家の中でビューティー運に最も影響を与える場所は洗面所です。" & vbCrLf & vbCrLf & _
                "ビューティー運の基本は、洗面所を清潔に保つことです。洗面所をいつもピカピカにしていれば、自然とあなたのビューティー運もアップしていきます。" & vbCrLf & vbCrLf & vbCrLf & _
                "洗面所のＮＧ風水よくみかける洗面所のＮＧ風水をピックアップしてみました。" & vbCrLf & vbCrLf & _
                "▲鏡が汚れている。曇っている。" & vbCrLf & _
                "▲洗面所でメイクをする。" & vbCrLf & _
                "▲洗面所が雑然としている。" & vbCrLf & _
                "▲洗濯物をため込んでいる。" & vbCrLf & vbCrLf & _
                "                ・鏡について" & vbCrLf & _
                "ビューティー運を左右する上で、最も重要なのは鏡です。鏡は映し出す人の美人度を示しています。したがって、鏡が汚れていたり、曇っていたりするのは問題外。いつもピカピカにしておきましょう。" & vbCrLf & vbCrLf & vbCrLf & _
                "                ・洗面所について" & vbCrLf & _
                "洗面所でのメイクはＮＧです。洗面所は「水」の気を持っていますが、美しさは「火」の気に属します。したがって、洗面所でのメイクは美しさの「火」の気を消してしまうのでおすすめしません。" & vbCrLf & vbCrLf & _
                "洗面所が雑然としている。メイクグッズや雑貨類で雑然とした洗面所ではビューティー運は上がりません。洗面所の気を停滞させて運気を逃すことになります。収納を心がけるようにしましょう。" & vbCrLf & vbCrLf & vbCrLf & _
                "                ・洗濯物について" & vbCrLf & _
                "洗濯物をためこんでいる。一人暮らしにありがちな光景です。風水では汚れた洗濯物は陰の気をあらわします。したがって、洗濯物がためっていると陰の気がたまっていることになり、ビューティー運では最悪です。こまめに洗濯をしてください。どうしても、忙しくて洗濯できない場合は、洗濯物が見えない工夫をしてください。" & vbCrLf

                '第一印象
            ElseIf ComboBox1.SelectedIndex = 2 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "第一印象" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = "第一印象は人との出会いを左右する大事なものです。" & vbCrLf & vbCrLf & _
                "第一印象を良くすることで恋愛運は格段に上がります。" & vbCrLf & vbCrLf & _
                "                笑顔とおすすめインテリアで第一印象をＵＰ!" & vbCrLf & vbCrLf & _
                "風水的には、普段から、風通し、日当たりに気をつけることです。明るい部屋、風通しの良い部屋には自然と良い気が集まります。" & vbCrLf & vbCrLf & _
                "風通しや日当たりが良くない部屋の場合には、観葉植物を置くことをおすすめします。観葉植物は部屋の悪い気を吸い込み、良い気に変える働きがあります。その他には、間接照明、アロマセラピーグッズ、備長炭、空気清浄機がおすすめです。" & vbCrLf & vbCrLf & _
                "第一印象を良くする最も簡単な方法は「笑顔」です。人間が受ける印象の中で、笑顔ほど良いものはありません。日頃から笑顔を意識することは、とても大事なことです。" & vbCrLf & vbCrLf & _
                "常に笑顔が絶えない人は、自然と笑顔が作れます。一方、普段から表情が暗かったり、ムスッとした態度だと、いざというとき笑顔がでません。無理に笑う必要はありませんが、普段から笑顔を心がけ、良い気を体内に取り込みましょう。" & vbCrLf

            End If

        End If

        '南
        If hougaku = 5 Then
            '浴室で健康運アップ！
            If ComboBox1.SelectedIndex = 0 Then

                ' Indexes 0 to 2 follow minami_Click's Add order. Indexes 1 and 2 are the two
                ' toilet topics, and only their headings tell them apart.
                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "浴室で健康運アップ" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = "浴室も健康運アップのカギ浴室は健康運、愛情運に吉！" & vbCrLf & vbCrLf & _
                                            "                健康運アップ!のアイディア" & vbCrLf & vbCrLf & _
                                            "浴室で1番大切なのは換気です。浴室は一番湿気がたまりやすいところです。ですから、お風呂にはいったら十分な換気をする必要があります。1時間くらいは換気するようにしましょう。特に、マンションなど窓がない浴室は、十分な換気をする必要があります。" & vbCrLf & vbCrLf & _
                                            "お風呂に入る時は、柑橘系の入浴剤を入れることをおすすめします。また、お風呂に入った後は、残り湯を必ず流しましょう。残り湯があると、水の力を停滞させることになり、健康運ダウンにつながります。" & vbCrLf & vbCrLf & _
                                            "また、浴室に鏡がある場合は、その鏡を常にピカピカにしておきましょう。鏡は浴室内の気の流れを良くし、速める効果もあります。" & vbCrLf & vbCrLf & _
                                            "シャンプーやリンスはじか置きせず、きちんと棚などに収納しましょう。さらに、陶器製のものやガラス製のボトルに移し替えると運気が上がります。お気に入りのボトルを探してみましょう。" & vbCrLf & vbCrLf & _
                                            "バスマットも運気アップの秘訣です。黒やグレーなどの暗い色は避けて、ピンク、ブルー、グリーンなどのパステル系を選びましょう。" & vbCrLf
                'トイレ
            ElseIf ComboBox1.SelectedIndex = 1 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "健康運UPのトイレ改造術" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = "●1.毎日掃除をしていつもピカピカに。 " & vbCrLf & _
                "●2.便座のフタは閉じる。 " & vbCrLf & _
                "●3.トイレの収納には必要最低限のものだけ。 " & vbCrLf & _
                "●4.マットは必要。こまめに洗濯を。 " & vbCrLf & _
                "●5.窓は開ける。窓がない場合には常に換気を。 " & vbCrLf & _
                "●6.観葉植物を置くと○。白い陶器ポットに入れると◎。 " & vbCrLf & _
                "●7.スリッパはトイレ用を用意する。 " & vbCrLf & _
                "●8.トイレのタオルは1週間おきに取り替える。 " & vbCrLf & vbCrLf & _
                "1.毎日掃除をしていつもピカピカに。" & vbCrLf & _
                "健康運ＵＰの基本は、トイレをピカピカにしておくこと。日頃の掃除が健康運ＵＰにつながります" & vbCrLf & vbCrLf & _
                    "2.便座のフタは閉じる。" & vbCrLf & _
                    "便座のフタは閉じておく方が良いです。便器からの悪い水の気が空間に漂ってしまうのを防ぎます。大家族で常に閉じておけない場合は、夜、寝ている間だけでも閉じておいてください。" & vbCrLf & vbCrLf & _
                    "3.トイレの収納には必要最低限のものだけ。" & vbCrLf & _
                    "トイレの収納には、トイレットペーパーやサニタリーグッズ以外のものは入れない様にしましょう。" & vbCrLf & vbCrLf & _
                    "4.マットは必要。こまめに洗濯を。" & vbCrLf & _
                    "トイレの下に敷くマットは必要です。寒さを感じさせない暖色系のカラーをおすすめします。" & vbCrLf & vbCrLf & _
                    "5.窓は開ける。窓がない場合は常に換気を。" & vbCrLf & _
                    "窓は開けておきましょう。風水では風の流れを重視します。閉ざされたトイレは悪い気が密閉されていることになり、健康に良くありません。マンションなどで窓がない場合には、一日中換気しておくほうがよいでしょう。" & vbCrLf & vbCrLf & _
                    "6.観葉植物を置くと○。白い陶器のポットに入れると◎。" & vbCrLf & _
                    "トイレに観葉植物を置くのは良い方法です。白い陶器ポットに入れるとさらにＧＯＯＤです。トイレはもともと凶意を受けやすいところです。観葉植物には、陰の気を陽に切り替える力があります。" & vbCrLf & _
                    "観葉植物の替わりに切り花でも構いません。ただし、ドライフラワーは避けるべきです。ドライフラワーは死花ですから、陰の気を強めることになり、逆効果になります。" & vbCrLf & vbCrLf & _
                    "7.スリッパはトイレ用を用意する。" & vbCrLf & _
                    "まず、スリッパは必ず用意して下さい。そして、部屋用スリッパと完全に分けて使ってください。たまに、部屋用スリッパのお古をトイレ用スリッパに回す家がありますが、よくありません。安いので構いませんので、必ず新品のスリッパをトイレ用として使いましょう。" & vbCrLf & vbCrLf & _
                    "8.トイレのタオルは1週間おきに取り替える" & vbCrLf & _
                    "タオルは何種類か用意して、1週間ごとに取り替えるのがベストです。グリーン、ピンク、パステルイエローなど明るい暖色系の色を選びましょう。" & vbCrLf

                    'トイレ
            ElseIf ComboBox1.SelectedIndex = 2 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "こんなトイレは健康運ダウン" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = "▲1.いつも汚れている。 " & vbCrLf & _
                                            "▲2.暗くて寒い。 " & vbCrLf & _
                                            "▲3.本や雑誌が置いてある。 " & vbCrLf & _
                                            "▲4.モノトーンのインテリア・アニマル柄のインテリア。 " & vbCrLf & _
                                            "▲5.カレンダー、大きなポスター、人物画がある。 " & vbCrLf & _
                                            "▲6.マットやスリッパがない。 " & vbCrLf & _
                                            "▲7.原色使いのトイレ。 " & vbCrLf & _
                                            "▲8.窓がない（換気扇をつければＯＫ）。 " & vbCrLf & vbCrLf & _
                                            "1.いつも汚れている" & vbCrLf & _
                                            "まず、いつも汚れている不潔なトイレは最悪です。健康運が下がります。常に清潔を保つ努力をしましょう。" & vbCrLf & vbCrLf & _
                                            "2.暗くて寒い" & vbCrLf & _
                                            "暗くて寒いトイレも健康運が下がります。対策としては、トイレの電球を新しいものに取り替えること。トイレ内が明るくなり、悪い気を減らします。また、寒いときには暖房便座を使ったり、スリッパをふかふかな素材に取り替えましょう。" & vbCrLf & vbCrLf & _
                                            "3.本や雑誌が置いてある。" & vbCrLf & _
                                            "トイレに本や雑誌を置くのはタブーです。健康運のみならず、男性は仕事運、女性は若さ、子どもは勉強運が低下します。" & vbCrLf & vbCrLf & _
                                            "4.モノトーンのインテリア・アニマル柄のインテリア" & vbCrLf & _
                                            "モノトーン（白黒）のインテリアはトイレの悪い気が強くなります。パステル調の暖色系に変えましょう。アニマル柄はさらに相性が悪いです。絶対に避けて下さい。" & vbCrLf & vbCrLf & _
                                            "5.カレンダー、大きなポスター、人物画がある。" & vbCrLf & _
                                            "カレンダーや大きなポスター、人物画は気を吸い取る力があります。こうしたものは外して、トイレは極力シンプルにしましょう。" & vbCrLf & vbCrLf & _
                                            "6.マットやスリッパがない。" & vbCrLf & _
                                            "マットやスリッパのない家は、家族全員の健康運が下がります。グリーン、ピンク、イエローなど暖色系でそろえましょう。" & vbCrLf & vbCrLf & _
                                            "7.原色使いのトイレ" & vbCrLf & _
                                            "原色使いのトイレは気のバランスが崩れ、病気にかかりやすくなるのでＮＧです。" & vbCrLf & vbCrLf & _
                                            "8.窓がない" & vbCrLf & _
                                           "窓がないトイレは凶意を受けやすいです。マンションで窓がない場合は、換気扇を常につけておくようにしましょう。" & vbCrLf
            End If
        End If

        '南西
        If hougaku = 6 Then
            '仕事運
            If ComboBox1.SelectedIndex = 0 Then

                ' Indexes 0 to 3 follow nansei_Click's Add order: 仕事運, 給料アップ, 書斎、仕事部屋アドバイス and
                ' 枕の方位.
                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "仕事運" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = "仕事運アップは東　事業運アップは北西をよくする必要があります。" & vbCrLf & vbCrLf & _
                   "●全方位まんべんなく掃除した後、東や北西を重点的に掃除し、ピカピカにする。 " & vbCrLf & _
                   "●寝室を掃除する" & vbCrLf & _
                   "●東のラッキーカラーである赤、青、北西のラッキーカラーである白をアクセントとして　置く。 " & vbCrLf & vbCrLf & vbCrLf & _
                   "                ・掃除について" & vbCrLf & _
                   "▲東、北西だけ掃除するのはＮＧです。" & vbCrLf & vbCrLf & vbCrLf & _
                   "                ・寝室について" & vbCrLf & _
                   "家の中で仕事運・事業運に最も影響を与える場所は寝室です。" & vbCrLf & vbCrLf & _
                   "人間は眠ることで1日の悪い気を取り除き、新しい気を取り入れます。" & vbCrLf & vbCrLf & _
                   "▲悪い気を取り除く寝室が汚れているようでは、仕事運・事業運はアップしません。" & vbCrLf & vbCrLf & _
                   "寝室をキレイに掃除しましょう。また、掃除をした後は、しばらく窓を開けて新しい気を取り入れるのも効果的です。さらに、寝具も見直しましょう。汚れているものはすぐに洗濯をしたり、新しいものに取り替えましょう。" & vbCrLf & vbCrLf & _
                   "寝室をキレイにすることは仕事運・事業運のみならず、あなたの全体運をもアップします。寝室は玄関に次いで大事な場所です。こまめに掃除をし、良い運気を取り入れて下さい。" & vbCrLf & vbCrLf & _
                   "よくみかける寝室のＮＧ風水をピックアップしてみました。" & vbCrLf & _
                   "▲寝室にほこりがたまっている、カーテンが汚れている。 " & vbCrLf & _
                   "▲真っ暗な部屋で眠っている。 " & vbCrLf & _
                   "▲枕もとがぬいぐるみでいっぱい。 " & vbCrLf & _
                   "▲カーテンが1枚しかない。 " & vbCrLf & _
                   "▲ドライフラワーが置いてある。 " & vbCrLf & vbCrLf & _
                   "寝室の灯りを完全に消して寝るのは風水的にはＮＧです。豆電球や間接照明、ルームライトをつけて寝るようにしましょう。" & vbCrLf & vbCrLf & _
                   "枕もとがぬいぐるみでいっぱい。女の子の寝室にありがちな光景ですが、これも風水的には良くありません。小さいぬいぐるみをたくさん飾るのは運気を逃す原因になります。どうしても置きたい場合は大きめのぬいぐるみを2～3個程度置くようにしましょう。" & vbCrLf & vbCrLf & _
                   "寝室には二重のカーテンをかけましょう。一重のカーテンだと旺気もさっ気も窓から流れてしまいます。熟睡効果もありますので、寝室のカーテンは厚手のものを使いましょう。また、まめに洗ってきれいな状態を保って下さい。季節ごとにカーテンを取換えるのもおすすめです。" & vbCrLf & vbCrLf & _
                   "ドライフラワーは死んだ花ですので逆効果です。ただし、寝室に生花、観葉植物を置くのは◎。アロマテラピーグッズで香りを加えるとさらに効果的です。" & vbCrLf & vbCrLf & vbCrLf & _
                   "                ・ラッキーカラーについて" & vbCrLf & _
                   "東のラッキーカラーは赤や青、北西のラッキーカラーは白です。それぞれの方位にラッキーカラーを取り入れてみてください。" & vbCrLf
                '給料アップ
            ElseIf ComboBox1.SelectedIndex = 1 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "給料アップ" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = _
                "給料をアップするには、仕事運の吉方位（東と北西）に工夫を凝らす必要があります。" & vbCrLf & vbCrLf & _
                "                東" & vbCrLf & _
                 "東の方位にテレビ、ＡＶ機器、パソコンなど情報を発信するものを置きます。配置上難しい場合は、携帯電話を置きましょう。さらに東のラッキーカラーは赤ですので、東側に赤をアクセントとしたインテリアを置いてみましょう。" & vbCrLf & vbCrLf & _
                 "                北西" & vbCrLf & _
                 "北西の方位に書斎や仕事部屋を配置しましょう。難しい場合は寝室の北西にルームランプや間接照明を置いて部屋を明るくしましょう。また、男性の場合はネクタイを女性はハンドバックを明るめのものに変えるだけでも、地位・社会運が上昇し、給料アップにつながります。" & vbCrLf & vbCrLf & vbCrLf & _
                "あわせて金運アップも。給料アップには金運もアップさせる必要があります。" & vbCrLf
                '書斎、仕事部屋アドバイス
            ElseIf ComboBox1.SelectedIndex = 2 Then

                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "書斎、仕事部屋アドバイス" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = "書斎、仕事部屋の条件は「落ち着ける」、「静か」仕事運を上げる良い書斎、仕事部屋をアドバイスします。" & vbCrLf & vbCrLf & _
                      "良い書斎、仕事部屋の条件は落ち着けて、静かな場所であること。小さなお子さんがいる家庭では難しいかもしれませんが、できるだけ「静かさ」と「落ち着ける」空間を作る工夫をしてみてください。" & vbCrLf & vbCrLf & _
                      "また、湿度、温度、風通しにも注意を払ってください。直射日光が入るよりも、適度な日差しが入る程度が良いです。もちろん、湿度や風通しにも気をつかってください。" & vbCrLf & vbCrLf & _
                      "方位としては南東がベストです。ただし、どの方位も工夫次第でよくなりますので、南東にそれほどこだわる必要はないと思います。" & vbCrLf & vbCrLf & _
                      "例えば、西でしたら西日が入りますので遮光性の高いカーテンをしたり、北でしたら冬は暖房機器を充実させたり（夏は涼しいのでベスト）など工夫次第でよい環境が作れます。" & vbCrLf & vbCrLf & vbCrLf & _
                      "書斎、仕事部屋におすすめのインテリア書斎、仕事部屋におすすめのインテリアをお教えします。" & vbCrLf & vbCrLf & _
                      "●パソコンのそばには備長炭を置く。 " & vbCrLf & _
                      "●仕事中、読書中には自然の音を入れたＣＤを。 " & vbCrLf & _
                      "●観葉植物を置くと運気ＵＰ。 " & vbCrLf & _
                      "●カーテンはグリーンや青系を。 " & vbCrLf & vbCrLf & _
                      "                ・備長炭について" & vbCrLf & _
                      "パソコンなどのＡＶ機器のそばには備長炭を置くことをおすすめします。備長炭は機器から発生する電磁波を吸い込む力がありますので、気を清浄化します。" & vbCrLf & vbCrLf & _
                      "                ・読書やＣＤについて" & vbCrLf & _
                      "仕事中や読書中には、自然の音を取り入れたＣＤを聴くと運気がアップします。特におすすめなのが川の音。そもそも水の音には癒し効果がありますので、リラックスして仕事や読書ができますただし、昼食後のＣＤはＮＧ。眠くなる可能性が高いからです。" & vbCrLf & vbCrLf & _
                      "                ・観葉植物について" & vbCrLf & _
                      "仕事部屋に観葉植物を置くのも◎。一概に書斎や仕事部屋は無機質になりがちです。植物の気を取り入れて癒し効果を図りましょう。" & vbCrLf & vbCrLf & _
                      "                ・カーテンについて" & vbCrLf & _
                      "カーテンはグリーン系や青がおすすめです。カーテンをグリーンや青にすることで、部屋全体が落ち着いた雰囲気になり、作業効率が上がります。" & vbCrLf

                '枕の方位
            ElseIf ComboBox1.SelectedIndex = 3 Then
                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "枕の方位" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black

                RichTextBox1.SelectedText = _
                "仕事運アップには枕の方位も重要です。" & vbCrLf & vbCrLf & _
                "                北枕" & vbCrLf & _
                "北枕は縁起が悪いといわれますが、安眠、金運には北は良い方位です。頭を使う仕事や、会社や商店の経営者に最適。人間関係ＵＰにもつながります。 " & vbCrLf & vbCrLf & _
                "                東枕" & vbCrLf & _
                "営業や外回りの仕事、接客業など、アクティブに歩きまわる人に向いています。" & vbCrLf & vbCrLf & _
                "                西枕" & vbCrLf & _
                "年配の人、不眠症の人もぐっすり眠れる向きです。飲食業や金融関係に携わる人にも、この向きはおすすめです。" & vbCrLf & vbCrLf & _
                "                南枕" & vbCrLf & _
                "芸術、企画、マスコミ関係、デザイナーなどクリエイティブな仕事についている人は、枕を南向きにすると、直感力、ひらめきが得られます。ただし、夜更かしや朝寝坊しやすい方位ですので気をつけてください。朝寝坊を避けるには東側に目覚まし時計をセットするとよいです。" & vbCrLf

            End If
        End If

        '西
        If hougaku = 7 Then

            ' Index 0 (風水と方位) shows an image rather than text. The other blocks test SelectedIndex
            ' with If.
            Select Case ComboBox1.SelectedIndex

                ' Choosing 風水とは？ next hides the picture at the top of this handler and then
                ' rewrites the box, so moving between the two cases always leaves exactly one of
                ' them in view.
                Case 0
                    ' PictureBox1 is added to Panel3 ahead of RichTextBox1, so it draws in front
                    ' and covers the text box. The text box keeps its previous content underneath.
                    ' PictureBox1 uses AutoSize and is 1481 px tall, and Panel3's AutoScroll lets
                    ' the user scroll through it.
                    PictureBox1.Visible = True

                ' Index 1 (風水とは？) is written as text like the other topics.
                Case 1

                    '風水とは？
                    RichTextBox1.Text = ""

                    ' Case 1 is the only case here that clears the box. Text left underneath by
                    ' Case 0 is replaced as well.
                    RichTextBox1.SelectionColor = Color.Red
                    RichTextBox1.SelectedText = "風水とは？" & vbCrLf & vbCrLf

                    RichTextBox1.SelectionColor = Color.Black
                    RichTextBox1.SelectedText = _
                    "風水は「風」と「水」の環境学。風水とは、読んで字のごとく「風」と「水」。中国の漢の時代から伝わる環境学です。" & vbCrLf & vbCrLf & _
                    "風は気の流れやエネルギーの流れなど目に見えないものから、実際に体で感じる空気の流れのこと。水は空中に含まれる水分をはじめ、自然界全体の水のことを指します。" & vbCrLf & vbCrLf & _
                    "風水の発祥は古代中国の漢の時代にさかのぼります。当時の漢は、厳しい気候と黄河の氾濫に悩まされていて、多くの死傷者を出してきました。" & vbCrLf & vbCrLf & _
                    "こうした厳しい環境の中で、いかに住まいを快適にするか、様々な観測データを元に家づくりのノウハウが確立してきました。こうして、長年のデータと知恵が集大成され、「風水」が確立されたのです。" & vbCrLf & vbCrLf & vbCrLf & _
                    "風水って胡散臭いと思っていませんか？風水と聞くとみなさん、「占いみたい」、とか「なんとなく胡散臭い！」というイメージがみなさんにあるみたいです。しかし、風水の基礎を学べば学ぶほど、実は理にかなった学問だということがわかります。" & vbCrLf & vbCrLf & _
                    "そもそも、私たちが生きていく上で、周囲の「環境」なしには生きていけません。そして、その生きていく「環境」は悪いよりも、良いほうがいいに決まってます。つまり、環境が人生に影響を与えるのです。" & vbCrLf & vbCrLf & _
                    "もちろん、環境が全てではありませんが、少なからず環境は人生に影響を与えます。私たちは、その事実に目をそむけるわけにはいきません。" & vbCrLf & vbCrLf & _
                    "そうした意味で、環境を考える「風水」は、私たちの人生を豊かにしてくれるものだと考えることができます。" & vbCrLf & vbCrLf & vbCrLf & _
                    "日頃の努力と風水で豊かな幸せライフを。また、不思議なことに風水を取り入れる人は、成功者に多いのも事実です。風水を取り入れて成功したか、成功したから風水を取り入れるようになったかは定かではないですが、会社経営者、一流のスポーツ選手、芸能人などに風水ファンは多いのです。" & vbCrLf & vbCrLf & _
                    "大切なのはベストを尽くすということです。どんなことにも最善を尽くす。そして、いろいろなことに興味を持って、準備をする。こうした考えが大事だと思います。" & vbCrLf & vbCrLf & _
                    "かといって、風水ばかりに頼って、日頃の努力を怠るのは良くないことです。しかし、日頃の努力とともに、風水を取り入れて環境改善を図ることは、決して無駄なことではないと思います。" & vbCrLf & vbCrLf & vbCrLf & _
                    "占いと風水の違い占いと風水の決定的な違いは「運命を変えることができる。」という点です。占いは、未来こうなりますという予言にすぎませんが、風水は工夫次第でいくらでも未来を変えることができます。" & vbCrLf & vbCrLf & _
                    "ですから、風水をするにあたって、「運命論」的な考え方はやめてください。つまり、自分の家の家相はよくないからだめだと諦めるのではなく、良い方向に変えるような努力をすべきです。" & vbCrLf & vbCrLf & _
                    "また、こうした考え方がそもそも風水の基本理念です。中国の漢の話を思い出してください。彼らは最悪の環境から、よい環境へと変える努力をし、そこで風水が生まれたのです。" & vbCrLf & vbCrLf & _
                    "悪い運をさらに悪くするのも、良い運気をどんどん取り入れるのも、すべてはあなた次第。" & vbCrLf & vbCrLf & _
                    "ちょっとした工夫で、誰にでも住みよい環境を作ることはできます。" & vbCrLf
            End Select

        End If

        '北西
        If hougaku = 8 Then

            '風水導入ガイド
            If ComboBox1.SelectedIndex = 0 Then

                ' Index 0 is the first item hokusei_Click adds. The body first lists STEP01 to
                ' STEP03 and then explains each step in turn.
                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "風水導入ガイド" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = _
                "「なにから始めればいいのかわからない！」あなたへ。" & vbCrLf & _
                "無理なく始められる、風水導入ガイドをご案内します。" & vbCrLf & vbCrLf & vbCrLf & _
                "                STEP01(玄関)" & vbCrLf & vbCrLf & _
                "                STEP02(寝室)" & vbCrLf & vbCrLf & _
                "                STEP03(目的別の風水)" & vbCrLf & vbCrLf & _
                "    * 　　　　　金運：キッチン" & vbCrLf & _
                "    * 　　　　　健康運：トイレ、浴室" & vbCrLf & _
                "    * 　　　　　恋愛運：浴室、洗面所" & vbCrLf & _
                "    * 　　　　　仕事運：寝室、書斎・仕事部屋" & vbCrLf & vbCrLf & _
                  "上記のステップ順にやると効果的です。あせらず、少しずつ運気を向上させていきましょう！" & vbCrLf & vbCrLf & vbCrLf & _
                  "                STEP01(最初は玄関から)" & vbCrLf & vbCrLf & _
                  "では早速、具体的な風水に取りかかりましょう。" & vbCrLf & vbCrLf & _
                  "まず、みなさんが1番最初に取りかかる場所は玄関です。" & vbCrLf & vbCrLf & _
                  "なぜなら、玄関は幸運の気を取り入れる場所だからです。幸運の気は玄関から入り、各部屋に流れていきます。ですから、玄関が良くないと（いくら他の場所が良くても）幸運の気がスムーズに入ってこないからです。" & vbCrLf & vbCrLf & _
                  "玄関はその人の全体運を左右する大事な場所です。しっかりと玄関風水を学び、全体運を上げましょう。" & vbCrLf & vbCrLf & vbCrLf & _
                  "                STEP02(次に玄関)" & vbCrLf & vbCrLf & _
                  "2番目に大事な場所は寝室です。" & vbCrLf & vbCrLf & _
                  "人間は寝ている間に、悪い気を落とし新しい気を取り入れます。寝室が良くないと悪い気を残したまま次の日を迎えることになります。" & vbCrLf & vbCrLf & _
                  "寝室風水を学び、気の切り替えをしっかりとしましょう。" & vbCrLf & vbCrLf & vbCrLf & _
                  "                STEP03(要望に合った風水を)" & vbCrLf & _
                  "玄関、寝室を良くしたら、次いで自分の要望に合った風水を取り入れるべきです。例えば、" & vbCrLf & vbCrLf & _
                  "金運: キッチン" & vbCrLf & vbCrLf & _
                  "健康運：トイレ、浴室" & vbCrLf & vbCrLf & _
                  "恋愛運：浴室、洗面所" & vbCrLf & vbCrLf & _
                  "仕事運：寝室、書斎・仕事部屋" & vbCrLf & vbCrLf & _
                  "すぐに金運を上げたいからといって、キッチン風水ばかりする人がいますが、効果は半減です。まず、玄関と寝室で全体運を上げたあと、各風水を取り入れて下さい。飛躍的に効果が出ます。" & vbCrLf

            End If

            '風水は掃除
            If ComboBox1.SelectedIndex = 1 Then

                ' This is a separate If rather than ElseIf. The two indexes cannot both match, so
                ' only one block runs.
                RichTextBox1.Text = ""

                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.SelectedText = "風水の基礎は掃除" & vbCrLf & vbCrLf

                RichTextBox1.SelectionColor = Color.Black
                RichTextBox1.SelectedText = "風水の基礎 " & vbCrLf & _
                            "                掃除" & vbCrLf & vbCrLf & _
                             "風水をする上で、もっとも重要なことは部屋をキレイにすることです。" & vbCrLf & _
                             "掃除は家の中、どの場所でも重要な方法で、まず取り組むべき最初の行動です。掃除にはその場所の気を旺気（よい気）に変える力があります。たまった悪い気を取り除き旺気（よい気）に変えましょう。" & vbCrLf & vbCrLf & vbCrLf & _
                             "                継続した掃除が幸運を招く" & vbCrLf & vbCrLf & _
                             "また、掃除は続けなければ意味がありません。" & vbCrLf & _
                             "継続的な掃除が、継続的な運気の上昇につながります。できれば、毎日したいところですが、忙しい方は3日に1回、最低でも1週間に1回は掃除をするようにしましょう。" & vbCrLf & _
                             "また、掃除をした後には、必ず換気をしましょう。30分ほど空気の入れ替えをして、新しい気を家の中に取り入れましょう。" & vbCrLf & vbCrLf & vbCrLf & _
                             "掃除をしてリラックス♪" & vbCrLf & vbCrLf & _
                             "掃除をすることは風水的に良いことですが、精神的にもとても良いものです。" & vbCrLf & _
                             "掃除をすることで、気分転換にもなりますし、キレイになった部屋を見ることは、リラックス効果もあります。" & vbCrLf & _
                             "ちょっと運気が悪いなと思ったら掃除をすることをおすすめします。" & vbCrLf

            End If

        End If

    End Sub


    ''' <summary>
    ''' 使用方法 mode: restores the help text and empties all eight labels. This also runs when the
    ''' button is unchecked.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        ' Setting Text to empty also moves the insertion point to the start, so the pieces below
        ' are written in order from there.
        RichTextBox1.Text = ""
        Label1.Visible = False
        ' White undoes the PowderBlue set by a direction click in content mode. Label1 is hidden
        ' for the same reason.
        ComboBox1.BackColor = Color.White
        ' Hiding PictureBox1 uncovers the text box. Otherwise the help would be written behind the
        ' 西 image.
        PictureBox1.Visible = False
        ' All stars go off, but hougaku keeps its value. A later mode switch does not light a star
        ' again, so the chart shows no selection until a label is clicked.
        kitahosi.Visible = False
        hokutouhosi.Visible = False
        higasihosi.Visible = False
        nantouhosi.Visible = False
        minamihosi.Visible = False
        nanseihosi.Visible = False
        nisihosi.Visible = False
        hokuseihosi.Visible = False

        ' This is the same text that huusui_Load writes, built the same way in coloured pieces.
        RichTextBox1.SelectedText = "■風水の使い方" & vbCrLf & vbCrLf & _
                                                 "●ラジオボタンの「コンテンツ」を選んだ場合" & vbCrLf & _
                                                 "1. 真ん中の八卦図の中から見たいテーマの文字をクリックします。" & vbCrLf & _
                                                 "2. 八卦図の下のコンボボックスの色が"

        RichTextBox1.SelectionColor = Color.LightBlue
        RichTextBox1.SelectedText = "水色"
        RichTextBox1.SelectionColor = Color.Black

        RichTextBox1.SelectedText = _
        "になるのでそこからコンテンツを選択しクリックしします。コンボボックスの▼をクリックするとコンテンツ一覧が見れます。" & vbCrLf & _
        "3. 左に表示されます。" & vbCrLf & vbCrLf & _
        "●ラジオボタンの「方位別運勢表」を選んだ場合" & vbCrLf & _
        "1. 真ん中の八卦図の中から調べたい方位を選びます。" & vbCrLf & _
        "2. 左に表示されます。" & vbCrLf & vbCrLf & _
        "●ラジオボタンの「使い方」を選んだ場合" & vbCrLf & _
        "1. 風水システムの使い方が表示されます。" & vbCrLf & vbCrLf

        ' Mono's RichTextBox ignores a SelectionColor set on an empty selection inside a line, so
        ' 水色 stays black there. Colouring the word once the whole help is written works on .NET too.
        RichTextBox1.Select(RichTextBox1.Find("水色"), 2)
        RichTextBox1.SelectionColor = Color.LightBlue
        RichTextBox1.Select(RichTextBox1.TextLength, 0)


        ' With empty text, the labels show nothing on the chart until RadioButton1 or RadioButton2
        ' restores them. A click that still reaches a label runs its *_Click handler. With neither
        ' of those buttons checked, it only moves the star, sets hougaku and clears the list.
        kita.Text = ""
        ' This handler also runs when RadioButton3 is unchecked, so on the way out of help mode it
        ' empties the labels and rewrites the help too. The next mode's labels and text remain
        ' only if that mode's handler runs after this one and clears and refills them.
        hokutou.Text = ""
        higasi.Text = ""
        nantou.Text = ""
        minami.Text = ""
        nansei.Text = ""
        nisi.Text = ""
        hokusei.Text = ""


    End Sub

End Class
