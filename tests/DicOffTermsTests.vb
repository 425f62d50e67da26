Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the window as the program creates it, over the 15 terms of DicOffTerms.mdb.
''' </summary>
Public Class DicOffTermsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts from a freshly
    ''' loaded window with all 15 terms and no search applied.
    ''' </summary>
    Private ReadOnly Form As New DicOffTerms()

    Public Sub New()
        ' Showing the window raises its Load event, so the form's load-time work has run before
        ' each test body.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the window after each test keeps it out of Application.OpenForms for the next
        ' test.
        Form.Dispose()
    End Sub

    ' Raises a control's event as a click or a key press on it would.
    Private Shared Sub Raise(control As Control, onEvent As String, e As EventArgs)
        ' The On* methods are protected, so they are found with the NonPublic and Instance flags;
        ' invoking one runs the control's handlers without a message loop.
        control.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>
    ''' Order: total count, current-record number, English text, Sindhi text.
    ''' </summary>
    Private Function Shown() As String()
        Return New String() {Form.lblttlcrnt1.Text, Form.lblttlcrnt2.Text, Form.txtlang1.Text, Form.txtlang2.Text}
    End Function

    <Fact>
    Public Sub StartListsEveryTermWithCountersAndFirstRow()
        Assert.Equal(15, Form.DataGridView1.Rows.Count)
        ' After loading, the counters read 15 and 1, and the text boxes hold the first row.
        Assert.Equal(New String() {"15", "1", "Government", "حڪومت"}, Shown())
    End Sub

    <Fact>
    Public Sub EnglishSearchFindsFullTextByButtonAndBaseWordByEnter()
        ' The group box is made visible first so the assertion below shows that a search hides it.
        Form.GroupBox2.Visible = True
        Form.rdfull.Checked = True
        Form.txtSearch.Text = "office"
        Form.Button1.PerformClick()
        ' Full Text finds 2 terms for the lower-case "office", and the first match becomes
        ' current.
        Assert.Equal(New String() {"2", "1", "Office", "آفيس"}, Shown())
        Assert.False(Form.GroupBox2.Visible)

        Form.rdNormal.Checked = True
        ' Char 13 is Enter, which searches as the button does; Base Word narrows the same text to
        ' one term.
        Raise(Form.txtSearch, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal(New String() {"1", "1", "Office", "آفيس"}, Shown())
    End Sub

    <Fact>
    Public Sub SindhiSearchFindsFullTextAndBaseWord()
        ' With riversed checked the search runs on the Sindhi text.
        Form.riversed.Checked = True
        Form.rdfull.Checked = True
        Form.txtSearch.Text = "آفيس"
        Form.Button1.PerformClick()
        Assert.Equal("2", Form.lblttlcrnt1.Text)

        Form.rdNormal.Checked = True
        Form.Button1.PerformClick()
        Assert.Equal(New String() {"1", "1", "Office", "آفيس"}, Shown())
    End Sub

    <Fact>
    Public Sub RefreshShowsTheFullListAgain()
        ' Neither search option is set here, and "Tax" gives one match.
        Form.txtSearch.Text = "Tax"
        Form.Button1.PerformClick()
        Assert.Equal("1", Form.lblttlcrnt1.Text)

        ' Label8 acts as Refresh; clicking it drops the filter and returns to the first of the 15
        ' terms.
        Raise(Form.Label8, "OnClick", EventArgs.Empty)
        Assert.Equal(New String() {"15", "1", "Government", "حڪومت"}, Shown())
    End Sub

    <Fact>
    Public Sub CellClickCountsTheCurrentRecord()
        ' Row index 3 is the fourth row, so the current counter reads 4 while the total stays 15.
        Form.DataGridView1.CurrentCell = Form.DataGridView1.Rows(3).Cells(0)
        Raise(Form.DataGridView1, "OnCellContentClick", New DataGridViewCellEventArgs(0, 3))
        Assert.Equal(New String() {"15", "4", "Officer", "آفيسر"}, Shown())
    End Sub

    <Fact>
    Public Sub LanguageToggleSwitchesCaptions()
        Form.riversed.Checked = True
        Assert.Equal(New String() {"سنڌي", "وڌيڪ ڳولا", "بنيادي لفظ", "ڳولا لفظ هتي لکو", "تازو ڪريو", "ڳول", "ٻاهر"},
                     {Form.riversed.Text, Form.rdfull.Text, Form.rdNormal.Text, Form.Label3.Text, Form.Label8.Text, Form.Button1.Text, Form.Button2.Text})
        Assert.True(Form.Label9.Visible)

        Form.riversed.Checked = False
        Assert.Equal(New String() {"English", "Full Text", "Base Word", "Search Word Here", "Refresh", "Search", "Exit"},
                     {Form.riversed.Text, Form.rdfull.Text, Form.rdNormal.Text, Form.Label3.Text, Form.Label8.Text, Form.Button1.Text, Form.Button2.Text})
        Assert.False(Form.Label9.Visible)
    End Sub

    <Fact>
    Public Sub SindhiKeyboardTypesShiftsAndCloses()
        Form.riversed.Checked = True
        Raise(Form.Label9, "OnClick", EventArgs.Empty)
        Assert.True(Form.GroupBox2.Visible)

        Form.k30.PerformClick()
        Raise(Form.k54, "OnClick", EventArgs.Empty)
        ' Setting k42 checks k53, and clearing k53 clears k42.
        Form.k42.Checked = True
        Assert.True(Form.k53.Checked)
        Form.k30.PerformClick()
        Form.k53.Checked = False
        Assert.False(Form.k42.Checked)
        Form.k30.PerformClick()
        ' k30 is pressed three times, with the checked state on only for the second press, and k54
        ' once.
        Assert.Equal("ا آا", Form.txtSearch.Text)

        Raise(Form.Label9, "OnClick", EventArgs.Empty)
        Assert.False(Form.GroupBox2.Visible)
        Raise(Form.Label9, "OnClick", EventArgs.Empty)
        ' Label10 also closes the keyboard, after Label9 has opened it again.
        Raise(Form.Label10, "OnClick", EventArgs.Empty)
        Assert.False(Form.GroupBox2.Visible)
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersionAndClosesAlone()
        Raise(Form.Label1, "OnClick", EventArgs.Empty)
        Dim about = Application.OpenForms.OfType(Of AboutBox1)().Single()
        Assert.True(about.Visible)
        Assert.Equal("Dictionary Of Official Terms", about.LabelProductName.Text)
        ' Both labels come from the assembly's product name and version.
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)

        about.OKButton.PerformClick()
        Assert.False(about.Visible)
        Assert.True(Form.Visible)
    End Sub

    <Fact>
    Public Sub ExitAndClosingTheWindowEndTheProgram()
        Raise(Form.Label1, "OnClick", EventArgs.Empty)
        ' Closing the main window also closes the About box opened just before it.
        Form.Close()
        Assert.Empty(Application.OpenForms)

        Dim again As New DicOffTerms()
        again.Show()
        ' Button2 exits from a second window with the same result.
        again.Button2.PerformClick()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub MistakesTheCodeHandles()
        ' Without Sindhi selected, Label9 does not open the keyboard.
        Raise(Form.Label9, "OnClick", EventArgs.Empty)
        Assert.False(Form.GroupBox2.Visible)

        Form.txtSearch.Text = ""
        Form.Button1.PerformClick()
        ' An empty Base Word search sets both counters to 0; Take(2) checks only the counters.
        Assert.Equal(New String() {"0", "0"}, Shown().Take(2))
        Form.rdfull.Checked = True
        ' The same empty text under Full Text matches all 15 terms.
        Form.Button1.PerformClick()
        Assert.Equal("15", Form.lblttlcrnt1.Text)

        Form.txtSearch.Text = "Passport"
        Form.Button1.PerformClick()
        ' A word that is not among the terms leaves both counters at 0.
        Assert.Equal(New String() {"0", "0"}, Shown().Take(2))
    End Sub

End Class
