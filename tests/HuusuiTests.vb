Imports System.Reflection

''' <summary>
''' Drives the 風水 window as a user does: radio buttons are checked, labels clicked, topics picked
''' and the centre of the chart clicked. Each test shows a new form, so its Load runs first.
''' </summary>
Public Class HuusuiTests

    Private Shared ReadOnly Directions As String() = {"北", "北東", "東", "南東", "南", "南西", "西", "北西"}

    ''' <summary>
    ''' Show is what raises Load, so each test starts from the state Load sets up. Every caller
    ''' disposes the form through Using.
    ''' </summary>
    Private Shared Function Shown() As huusui
        Dim f As New huusui()
        f.Show()
        Return f
    End Function

    ' Labels have no PerformClick; OnClick raises the Click event that the form's Handles clauses take.
    Private Shared Sub Click(c As Control)
        ' OnClick is protected, so it is reached by reflection. Looking it up on Control lets the
        ' same call drive a label or any other control.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The order must match Directions and Stars, because the tests use one index for a label, its
    ''' star and its expected text.
    ''' </summary>
    Private Shared Function Labels(f As huusui) As Label()
        Return {f.kita, f.hokutou, f.higasi, f.nantou, f.minami, f.nansei, f.nisi, f.hokusei}
    End Function

    Private Shared Function Stars(f As huusui) As PictureBox()
        Return {f.kitahosi, f.hokutouhosi, f.higasihosi, f.nantouhosi, f.minamihosi, f.nanseihosi, f.nisihosi, f.hokuseihosi}
    End Function

    ''' <summary>
    ''' Selecting one character moves the RichTextBox selection, so each colour check changes the
    ''' selection. The index must fall inside the text.
    ''' </summary>
    Private Shared Function ColourAt(f As huusui, index As Integer) As Color
        f.RichTextBox1.Select(index, 1)
        Return f.RichTextBox1.SelectionColor
    End Function

    ''' <summary>
    ''' Passing -1 asserts that no star is visible, since no i from 0 to 7 equals it. Passing 4
    ''' asserts that only the fifth star is shown.
    ''' </summary>
    Private Shared Sub AssertOnlyStar(f As huusui, shown As Integer)
        For i = 0 To 7
            Assert.Equal(i = shown, Stars(f)(i).Visible)
        Next
    End Sub

    ' The first line is the red heading, and the body down to its last character is black.
    Private Shared Sub AssertTopic(f As huusui, heading As String)
        Dim text = f.RichTextBox1.Text
        ' vbCr(0) and vbLf(0) take the single Char of each constant. The split then works for CR,
        ' LF or CRLF endings, and element 0 is always the first line.
        Assert.Equal(heading, text.Split({vbCr(0), vbLf(0)})(0))
        Assert.Equal(Color.Red, ColourAt(f, 0))
        ' TrimEnd drops trailing whitespace so the checked character is a visible one. For
        ' example, a text "ab" followed by CRLF trims to length 2 and checks index 1.
        Assert.Equal(Color.Black, ColourAt(f, text.TrimEnd().Length - 1))
    End Sub

    Private Shared Sub AssertHelp(f As huusui)
        Assert.StartsWith("■風水の使い方", f.RichTextBox1.Text)
        ' The word is two characters long, so word + 2 is the character after it. Checking both
        ' shows that the light blue covers that word and stops there.
        Dim word = f.RichTextBox1.Text.IndexOf("水色")
        Assert.Equal(Color.LightBlue, ColourAt(f, word))
        Assert.NotEqual(Color.LightBlue, ColourAt(f, word + 2))
    End Sub

    <Fact>
    Public Sub Start_ShowsTheHelpAndTheEightDirectionsOnTheFirstChart()
        Using f = Shown()
            ' Load is expected to leave RadioButton3, the usage mode, checked and the help text
            ' written.
            Assert.True(f.RadioButton3.Checked)
            AssertHelp(f)
            Assert.True(f.hakke.Visible)
            Assert.False(f.hakke2.Visible)
            Assert.NotNull(f.hakke.Image)
            Assert.Equal(Directions, Labels(f).Select(Function(l) l.Text).ToArray())
            For Each l In Labels(f)
                ' Each label is a child of the hakke picture, so it is drawn over the chart and
                ' moves with it. Alpha 255 means the text colour is fully opaque.
                Assert.Same(f.hakke, l.Parent)
                Assert.Equal(255, l.ForeColor.A)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Usage_AfterContentsWritesTheHelpAgainAndClearsTheChart()
        Using f = Shown()
            ' Choosing a group first fills the topic list, shows Label1, a star and the group
            ' names. Switching back to usage must then clear all of these.
            f.RadioButton1.Checked = True
            Click(f.kita)
            f.RadioButton3.Checked = True
            AssertHelp(f)
            Assert.False(f.Label1.Visible)
            AssertOnlyStar(f, -1)
            Assert.Equal(Color.White, f.ComboBox1.BackColor)
            Assert.All(Labels(f), Sub(l) Assert.Equal("", l.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Fortunes_RestoreTheDirectionsAndShowEachFortune()
        ' The headings are in Directions order, so clicking the label at index i must show
        ' headings(i).
        Dim headings = {"金運", "不動産運", "仕事運、勉強運", "恋愛運、結婚運", "人気運", "家族運、不動産運", "金運、恋愛運", "貯蓄運"}
        Using f = Shown()
            ' Going through RadioButton1 first puts group names on the labels. This shows that
            ' switching to fortunes writes the direction names back.
            f.RadioButton1.Checked = True
            f.RadioButton2.Checked = True
            Assert.Equal(Directions, Labels(f).Select(Function(l) l.Text).ToArray())
            Assert.All(Labels(f), Sub(l) Assert.Equal(14.0F, l.Font.Size))
            Assert.Equal(New Point(196, 80), f.kita.Location)
            Assert.Equal(New Point(301, 185), f.higasi.Location)
            Assert.Equal(New Point(199, 288), f.minami.Location)
            Assert.Equal(New Point(95, 185), f.nisi.Location)
            For i = 0 To 7
                Click(Labels(f)(i))
                AssertOnlyStar(f, i)
                AssertTopic(f, headings(i))
                ' A fortune click fills no topic list, unlike a group click.
                Assert.Equal(0, f.ComboBox1.Items.Count)
                Assert.False(f.Label1.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Contents_NameTheGroupsAndShowEachTopic()
        Dim groups = {"インテリア風水", "部屋別風水術", "金運", "恋愛運", "健康運", "仕事運", "風水の基礎知識", "風水導入"}
        Dim topics = {
            ({"観葉植物", "財布", "鏡", "間接照明", "空気洗浄機", "備長炭"}),
            ({"リビング", "玄関", "寝室", "子供部屋", "書斎・仕事部屋"}),
            ({"金運", "宝くじ"}),
            ({"恋愛運", "ビューティー運", "第一印象"}),
            ({"浴室で健康運アップ！", "健康運ＵＰのトイレ改造術", "こんなトイレは健康運ダウン！トイレＮＧ集"}),
            ({"仕事運", "給料アップ", "書斎、仕事部屋アドバイス", "枕の方位"}),
            ({"風水と方位", "風水とは？"}),
            ({"風水導入ガイド", "風水の基礎は掃除"})}
        ' Where a heading differs from its topic's name in the list, it is given here.
        Dim headings As New Dictionary(Of String, String) From {
            {"空気洗浄機", "空気洗浄器"}, {"浴室で健康運アップ！", "浴室で健康運アップ"},
            {"健康運ＵＰのトイレ改造術", "健康運UPのトイレ改造術"}, {"こんなトイレは健康運ダウン！トイレＮＧ集", "こんなトイレは健康運ダウン"}}
        Using f = Shown()
            f.RadioButton2.Checked = True
            f.RadioButton1.Checked = True
            ' A group name may be split over two lines with vbCrLf. Removing the break lets it be
            ' compared as one string.
            Assert.Equal(groups, Labels(f).Select(Function(l) l.Text.Replace(vbCrLf, "")).ToArray())
            For g = 0 To 7
                ' A second click on the same group must not add its topics twice.
                Click(Labels(f)(g))
                Click(Labels(f)(g))
                AssertOnlyStar(f, g)
                Assert.True(f.Label1.Visible)
                Assert.Equal(Color.PowderBlue, f.ComboBox1.BackColor)
                Assert.Equal(topics(g), f.ComboBox1.Items.Cast(Of String)().ToArray())
                ' The group click selects the first topic itself, so its text is shown without a
                ' further pick.
                Assert.Equal(0, f.ComboBox1.SelectedIndex)
                For t = 0 To topics(g).Length - 1
                    f.ComboBox1.SelectedIndex = t
                    ' The 風水と方位 topic is skipped here because it shows the chart picture instead
                    ' of a red heading.
                    If topics(g)(t) <> "風水と方位" Then
                        AssertTopic(f, If(headings.ContainsKey(topics(g)(t)), headings(topics(g)(t)), topics(g)(t)))
                    End If
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DirectionsChart_ShowsOverTheTextUntilAnotherTopicIsPicked()
        Using f = Shown()
            f.RadioButton1.Checked = True
            ' nisi is index 6, the 風水の基礎知識 group. Its first topic is 風水と方位, which the click
            ' selects, so the picture appears.
            Click(f.nisi)
            Assert.True(f.PictureBox1.Visible)
            Assert.Equal(1481, f.PictureBox1.Image.Height)
            ' A lower child index is further forward in the z-order, so the picture covers the
            ' text box.
            Assert.True(f.Panel3.Controls.GetChildIndex(f.PictureBox1) < f.Panel3.Controls.GetChildIndex(f.RichTextBox1))
            ' The panel's scroll area must be at least as tall as the image, so all of it can be
            ' scrolled into view.
            Assert.True(f.Panel3.DisplayRectangle.Height >= 1481)
            f.ComboBox1.SelectedIndex = 1
            Assert.False(f.PictureBox1.Visible)
            f.ComboBox1.SelectedIndex = 0
            ' hokusei is index 7, whose first topic is not the chart. This shows that a group
            ' click also hides the picture, not only a topic pick.
            Click(f.hokusei)
            Assert.False(f.PictureBox1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CentreClick_SwapsTheChartsAndCarriesTheirControls()
        Using f = Shown()
            Dim cardinals = {f.kita, f.higasi, f.minami, f.nisi}
            ' The Button is among the carried controls, so it stays clickable on whichever chart
            ' is showing.
            Dim carried = Labels(f).Cast(Of Control)().Concat(Stars(f)).Concat({f.Label1, f.Button}).ToArray()
            f.Button.PerformClick()
            Assert.True(f.hakke2.Visible)
            Assert.False(f.hakke.Visible)
            Assert.All(carried, Sub(c) Assert.Same(f.hakke2, c.Parent))
            ' The four cardinal labels turn black on hakke2 and back to white on hakke. The second
            ' click checks that the swap works in both directions.
            Assert.All(cardinals, Sub(l) Assert.Equal(Color.Black, l.ForeColor))
            f.Button.PerformClick()
            Assert.True(f.hakke.Visible)
            Assert.False(f.hakke2.Visible)
            Assert.All(carried, Sub(c) Assert.Same(f.hakke, c.Parent))
            Assert.All(cardinals, Sub(l) Assert.Equal(Color.White, l.ForeColor))
        End Using
    End Sub

    <Fact>
    Public Sub LabelClickInUsageMode_OnlyMovesTheStar()
        Using f = Shown()
            ' With the usage mode still checked, the click moves the star but leaves the help text
            ' as it was.
            Click(f.minami)
            AssertHelp(f)
            AssertOnlyStar(f, 4)
            Assert.Equal(0, f.ComboBox1.Items.Count)
            Assert.False(f.Label1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TopicLists_AreLeftEmptyOutsideContentsAndATopicWithNoGroupShowsNothing()
        Using f = Shown()
            f.RadioButton1.Checked = True
            ' No group has been clicked, so picking a hand-added topic must write nothing.
            f.ComboBox1.Items.Add("観葉植物")
            f.ComboBox1.SelectedIndex = 0
            Assert.Equal("", f.RichTextBox1.Text)
            Click(f.kita)
            ' Clicking kita in contents fills the list and turns it powder blue. The fortune click
            ' that follows must empty it, reset it to white and show fortune 0.
            f.RadioButton2.Checked = True
            Click(f.kita)
            Assert.Equal(0, f.ComboBox1.Items.Count)
            Assert.Equal(Color.White, f.ComboBox1.BackColor)
            AssertTopic(f, "金運")
        End Using
    End Sub

End Class
