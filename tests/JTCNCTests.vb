' Mono's Windows Forms is not safe across threads, so every test stays in this one class.
Public Class JTCNCTests
    Private Shared Function Started() As JTCNC
        Dim form As New JTCNC()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Looks the list up by its name "ComboBox" plus n; in these tests list 1 holds western years,
    ''' list 2 romaji era names and list 3 kanji era names.
    ''' </summary>
    Private Shared Function Box(form As JTCNC, n As Integer) As ComboBox
        Return CType(form.Controls("ComboBox" & n), ComboBox)
    End Function

    ' Raises a control's event the way a user's mouse would, through its protected On... method.
    Private Shared Sub Raise(target As Control, method As String)
        ' The protected On... methods are declared on Control, so they are found there, and Invoke
        ' still runs any override the target has.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartFillsListsNewestFirstAndOpensOnThisYear()
        Using form = Started()
            For n = 1 To 3
                Assert.Equal(1337, Box(form, n).Items.Count)
            Next
            ' Index 0 holds 2025, so the newest year comes first; index 6 is 2019, the year the
            ' era changed mid-year.
            Assert.Equal("2025", Box(form, 1).Items(0))
            Assert.Equal("Reiwa 7", Box(form, 2).Items(0))
            Assert.Equal("令和7年", Box(form, 3).Items(0))
            Assert.Equal("Heisei 31 until 4/30 & Reiwa 1 from 5/1", Box(form, 2).Items(6))
            Assert.Equal("4月30日まで平成31年&5月1日から令和元年", Box(form, 3).Items(6))
            Assert.NotNull(form.BackgroundImage)
            Assert.NotNull(form.Icon)
            ' The year is capped at 2025 because that is the newest entry. For example, in 2024
            ' the lists open on index 1.
            Dim thisYear = Math.Min(Now.Year, 2025)
            Assert.Equal(thisYear.ToString(), Box(form, 1).Text)
            Assert.Equal(2025 - thisYear, Box(form, 2).SelectedIndex)
            Assert.Equal(2025 - thisYear, Box(form, 3).SelectedIndex)
        End Using
    End Sub

    ' Western: table row 61 is the second "749" row, which the year text alone cannot find.
    ' Romaji: "Jōwa 1" stands for 1345 (row 657) and for 834 (row 146).
    <Theory>
    <InlineData(1, 61, "749", "Tenpyō-kanpō 1 until Jul 1 & Tenpyōshōhō 1 from Jul 2", "7月1日まで天平感宝元年&7月2日から天平勝宝元年")>
    <InlineData(2, 657, "1345", "Jōwa 1", "貞和元年")>
    <InlineData(3, 1, "645", "Taika 1", "大化元年")>
    Public Sub PickInOneListMovesOtherListsToThatRow(list As Integer, row As Integer, western As String, romaji As String, kanji As String)
        Using form = Started()
            ' Rows are counted from the oldest entry, so row r sits at index 1337 - r. For
            ' example, row 61 is index 1276 and row 1 (Taika 1) is index 1336.
            Box(form, list).SelectedIndex = 1337 - row
            For n = 1 To 3
                Assert.Equal(1337 - row, Box(form, n).SelectedIndex)
            Next
            Assert.Equal(western, Box(form, 1).Text)
            Assert.Equal(romaji, Box(form, 2).Text)
            Assert.Equal(kanji, Box(form, 3).Text)
        End Using
    End Sub

    <Fact>
    Public Sub PicksInTurnKeepAllListsInStep()
        Using form = Started()
            Dim index = 100
            ' Picks go through lists 1, 2, 3, 1, 2 at indexes 107, 114, 121, 128 and 135. This
            ' shows that a move started in any list reaches both of the others.
            For Each n In {1, 2, 3, 1, 2}
                index += 7
                Box(form, n).SelectedIndex = index
                For other = 1 To 3
                    Assert.Equal(index, Box(form, other).SelectedIndex)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickShowsAboutBoxAndClickHidesIt()
        Using form = Started()
            Dim about = form.Controls("TextBox1")
            Dim link = form.Controls("LinkLabel1")
            Assert.False(about.Visible)
            ' A double-click on the form itself shows both the about text and the link.
            Raise(form, "OnDoubleClick")
            Assert.True(about.Visible)
            Assert.True(link.Visible)
            Assert.StartsWith("LORROFEN NengoConvert Ver. 1.0", about.Text)
            ' A click on the about text hides it and the link together.
            Raise(about, "OnClick")
            Assert.False(about.Visible)
            Assert.False(link.Visible)
        End Using
    End Sub
End Class
