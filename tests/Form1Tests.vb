''' <summary>
''' The three jobs as a user runs them, through Form1 as the program shows it. Each placeholder
''' picture has its own plain colour, so its first pixel tells which picture a box shows.
''' </summary>
Public Class Form1Tests

    Private Shared Function Colour(box As PictureBox) As Integer
        Return CType(box.Image, Bitmap).GetPixel(0, 0).ToArgb()
    End Function

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ' Enter reaches the form as a dialog key, which clicks its AcceptButton.
    Private Shared Sub PressEnter(form As Form1)
        GetType(Form).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, New Object() {Keys.Enter})
    End Sub

    <Fact>
    Public Sub StartShowsCardBacksAndDrawCards()
        Using form = ShownForm()
            Dim back = Global.TarotAnglais2.My.Resources.Resources.Derrière.GetPixel(0, 0).ToArgb()
            Assert.Equal("Tarot", form.Text)
            Assert.Equal(Of String)({"Past", "Present", "Future"}, {form.Label1.Text, form.Label2.Text, form.Label3.Text})
            Assert.Equal(Of Integer)({back, back, back}, {Colour(form.Passé), Colour(form.Présent), Colour(form.Futur)})
            Assert.NotNull(form.BackgroundImage)
            Assert.Equal(Of String)({"", "", ""}, {form.TextBox1.Text, form.TextBox2.Text, form.TextBox3.Text})
            Assert.Equal("Draw Cards", form.Button1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickDealsThreeDifferentCardsWithTheirReadings()
        Using form = ShownForm()
            Dim back = Colour(form.Passé)
            form.Button1.PerformClick()
            Dim cards = {Colour(form.Passé), Colour(form.Présent), Colour(form.Futur)}
            Assert.DoesNotContain(back, cards)
            Assert.Equal(3, cards.Distinct().Count())
            Dim readings = {form.TextBox1.Text, form.TextBox2.Text, form.TextBox3.Text}
            Assert.DoesNotContain("", readings)
            Assert.Equal(3, readings.Distinct().Count())
            Assert.Equal("Come back another day for another reading", form.Button1.Text)
            Assert.Equal(16.0F, form.Button1.Font.Size)
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EnterDealsThenEnterAgainCloses()
        Using form = ShownForm()
            PressEnter(form)
            Assert.Equal("Come back another day for another reading", form.Button1.Text)
            Assert.False(form.IsDisposed)
            PressEnter(form)
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    ''' <summary>
    ''' Deals until every card has shown in every position, then checks that each card keeps one
    ''' reading of its own in each position, and that no reading serves two cards or two positions.
    ''' </summary>
    <Fact>
    Public Sub EachCardHasItsOwnReadingInEachPosition()
        Dim chains = {New Dictionary(Of Integer, String), New Dictionary(Of Integer, String), New Dictionary(Of Integer, String)}
        For deal = 1 To 2000
            If chains.All(Function(chain) chain.Count = 22) Then Exit For
            Using form = ShownForm()
                form.Button1.PerformClick()
                Dim shown = {(Colour(form.Passé), form.TextBox1.Text), (Colour(form.Présent), form.TextBox2.Text), (Colour(form.Futur), form.TextBox3.Text)}
                For position = 0 To 2
                    Dim reading As String = Nothing
                    If chains(position).TryGetValue(shown(position).Item1, reading) Then
                        Assert.Equal(reading, shown(position).Item2)
                    Else
                        chains(position).Add(shown(position).Item1, shown(position).Item2)
                    End If
                Next
            End Using
        Next
        Assert.All(chains, Sub(chain) Assert.Equal(22, chain.Count))
        Dim readings = chains.SelectMany(Function(chain) chain.Values).ToList()
        Assert.Equal(readings.Count, readings.Distinct().Count())
    End Sub

End Class
