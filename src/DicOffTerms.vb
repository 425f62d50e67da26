' Looks up English and Sindhi term pairs in an Access database and shows them in a grid, with an
' on-screen keyboard for typing the search word. Every query goes through loaddic. The load
' handler, the Search button and the Refresh label each write a SELECT into JALTATORDicSql, and
' searches also set SearchValue, before calling it. loaddic then refills the table and rebinds the
' grid, the record counters and the two text boxes. Keys k1 to k54 append characters to txtSearch,
' and k42 and k53 switch the key captions between a normal and a shifted layout in step. The
' riversed check box chooses the searched column and switches the interface captions between
' English and Sindhi-script text.
Imports System.Data.OleDb

Public Class DicOffTerms

    Dim Pth As String
    ''' <summary>
    ''' One connection object is kept for the life of the form, and loaddic only rewrites its
    ''' connection string.
    ''' </summary>
    Dim JALTATORDicConn As New OleDbConnection
    Dim JALTATORDicDs As New DataSet
    Dim JALTATORDicDa As OleDbDataAdapter
    Dim JALTATORDicCmb As New OleDbCommandBuilder
    Dim JALTATORDicDt As New DataTable
    Dim JALTATORDicSql As String
    ''' <summary>
    ''' Holds the value for the single "?" marker. It keeps its last value between calls and is read
    ''' only when the current SQL contains a marker.
    ''' </summary>
    Dim SearchValue As String = ""

#Region "DataLoadSubProcedure"

    ''' <summary>
    ''' Runs whatever query JALTATORDicSql holds against DicOffTerms.mdb beside the executable and
    ''' rebinds the grid, counters and both text boxes to the new result.
    ''' </summary>
    Private Sub loaddic()

        ' The path is read again on each call, so DicOffTerms.mdb must sit in the executable's own
        ' folder.
        Pth = My.Application.Info.DirectoryPath
        JALTATORDicConn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" + Pth + "\DicOffTerms.mdb; User Id=admin; Password=;"
        JALTATORDicDa = New OleDbDataAdapter(JALTATORDicSql, JALTATORDicConn)
        ' OLE DB matches parameters by position, so the "?" name passed to AddWithValue is only a
        ' label. The load and Refresh queries have no marker, so SearchValue is not used for them.
        If JALTATORDicSql.Contains("?") Then
            JALTATORDicDa.SelectCommand.Parameters.AddWithValue("?", SearchValue)
        End If
        ' A new DataSet on each call means the old results are dropped, not merged into the table
        ' the grid still shows.
        JALTATORDicDs = New DataSet
        ' Fill opens a closed connection itself and closes it again, which is why there is no
        ' explicit Open or Close.
        JALTATORDicDa.Fill(JALTATORDicDs, "DisplayCenterData")
        JALTATORDicDt = JALTATORDicDs.Tables("DisplayCenterData")
        ' The builder derives its insert statement from the adapter's current select text, so it
        ' has to be rebuilt each time JALTATORDicSql changes.
        JALTATORDicCmb = New OleDbCommandBuilder(JALTATORDicDa)
        JALTATORDicDa.InsertCommand = JALTATORDicCmb.GetInsertCommand()
        DataGridView1.DataSource = JALTATORDicDt
        ' Example: three matching rows give a count of 3 and a position label of 1. No rows give a
        ' count of 0 and a Position of -1, so the position label reads 0.
        lblttlcrnt1.Text = BindingContext(JALTATORDicDt).Count
        lblttlcrnt2.Text = (BindingContext(JALTATORDicDt).Position + 1)
        ' Bindings are cleared first because adding a second binding to the same property throws.
        ' Both boxes share the grid's BindingContext, so they follow the grid's current row.
        txtlang1.DataBindings.Clear()
        txtlang1.DataBindings.Add("text", JALTATORDicDt, "English")
        txtlang2.DataBindings.Clear()
        txtlang2.DataBindings.Add("text", JALTATORDicDt, "Sindhi")

    End Sub

#End Region

    ''' <summary>
    ''' Closing this form ends the whole application, not just the form.
    ''' </summary>
    Private Sub dicoffterms_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        Application.Exit()

    End Sub

    Private Sub dicoffterms_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The normal key layout is applied before the form is first shown.
        SinNormalkeys()
        JALTATORDicSql = "Select English, Sindhi from dicoffterms"
        loaddic()
        ' Setting these widths depends on loaddic having already filled the two-column result.
        ' Moved earlier, the column index would not exist.
        DataGridView1.Columns(0).Width = 110
        DataGridView1.Columns(1).Width = 110
        ' Reparenting to the form makes each Transparent background show the form's own
        ' background, not the container it was placed in.
        Panel1.Parent = Me
        Panel1.BackColor = Color.Transparent
        Label4.Parent = Me
        Label4.BackColor = Color.Transparent
        Label2.Parent = Me
        Label2.BackColor = Color.Transparent
        Label7.Parent = Me
        Label7.BackColor = Color.Transparent
        Label1.Parent = Me
        Label1.BackColor = Color.Transparent
        Label8.Parent = Me
        Label8.BackColor = Color.Transparent

    End Sub

#Region "Search"

    ''' <summary>
    ''' Two choices pick one of four queries. riversed checked searches the Sindhi column, unchecked
    ''' the English column. rdNormal asks for an exact match and rdfull for a LIKE match. If neither
    ''' radio button is checked, the previous query and SearchValue stay as they were and loaddic
    ''' reruns them.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The on-screen keyboard group is hidden before each search.
        GroupBox2.Visible = False

        If riversed.Checked = True Then

            If rdNormal.Checked = True Then

                JALTATORDicSql = "Select English, Sindhi from dicoffterms where Sindhi = ?"
                SearchValue = txtSearch.Text
            End If

            If rdfull.Checked = True Then

                JALTATORDicSql = "Select English, Sindhi from dicoffterms where Sindhi like ?"
                ' The search text is wrapped in wildcards for a substring match. For example,
                ' typing tax becomes %tax%, which matches any entry containing tax.
                SearchValue = "%" + txtSearch.Text + "%"
            End If
        End If

        ' This test is the inverse of the one above, so only one of the two column blocks can
        ' apply.
        If riversed.Checked = False Then

            If rdNormal.Checked = True Then

                JALTATORDicSql = "Select English, Sindhi from dicoffterms where English = ?"
                SearchValue = txtSearch.Text
            End If

            If rdfull.Checked = True Then

                JALTATORDicSql = "Select English, Sindhi from dicoffterms where English like ?"
                SearchValue = "%" + txtSearch.Text + "%"
            End If
        End If

        loaddic()

    End Sub

#End Region

#Region "Language Change"

    ''' <summary>
    ''' Only captions change here; the query column is read from riversed at search time. Label9,
    ''' which opens the keyboard, is visible only while the Sindhi captions are shown.
    ''' </summary>
    Private Sub riversed_CheckedChanged(sender As Object, e As EventArgs) Handles riversed.CheckedChanged

        If riversed.Checked = True Then

            riversed.Text = "سنڌي"
            rdfull.Text = "وڌيڪ ڳولا"
            rdNormal.Text = "بنيادي لفظ"
            Label3.Text = "ڳولا لفظ هتي لکو"
            Label8.Text = "تازو ڪريو"
            Button1.Text = "ڳول"
            Button2.Text = "ٻاهر"
            Label9.Visible = True
        Else
            riversed.Text = "English"
            rdfull.Text = "Full Text"
            rdNormal.Text = "Base Word"
            Label3.Text = "Search Word Here"
            Label8.Text = "Refresh"
            Button1.Text = "Search"
            Button2.Text = "Exit"
            Label9.Visible = False

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Starting a URL opens it with the system's default handler. Any failure to start it is
    ''' swallowed, so a click can silently do nothing.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

        Try
            System.Diagnostics.Process.Start("http://www.termsportal.example/dics.php?dic=dicoffterms&lang1=english&lang2=sindhi")

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The counters are refreshed here and in loaddic only, so a row change made by other means
    ''' keeps the older position until the next cell click.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

        lblttlcrnt1.Text = BindingContext(JALTATORDicDt).Count
        lblttlcrnt2.Text = (BindingContext(JALTATORDicDt).Position + 1)

    End Sub

    ''' <summary>
    ''' Shows the AboutBox1 default instance without blocking this form.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

        AboutBox1.Visible = True

    End Sub

    ''' <summary>
    ''' Opens the same page as Label2, and failures are swallowed the same way.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

        Try

            System.Diagnostics.Process.Start("http://www.termsportal.example/dics.php?dic=dicoffterms&lang1=english&lang2=sindhi")
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Opens the site's home page, and any failure is swallowed.
    ''' </summary>
    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

        Try

            System.Diagnostics.Process.Start("http://www.termsportal.example")
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Ends the whole application, the same as closing the form.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        Application.Exit()

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

        ' The unfiltered query has no marker, so the old SearchValue is ignored but kept.
        JALTATORDicSql = "Select English, Sindhi from dicoffterms"
        loaddic()

    End Sub

#Region "Create Keyboard"

    ''' <summary>
    ''' Captions for k5, k50 and k51 are not assigned here, so in shift mode they keep the text
    ''' SinNormalkeys gave them.
    ''' </summary>
    Sub sinShiftkeys()

        k1.Text = "‘"
        k2.Text = "!"
        k3.Text = "ٰ"
        k4.Text = "ءَ"
        k6.Text = "ءُ"
        k7.Text = "ءٌ"
        k8.Text = "۽"
        k9.Text = "*"
        k10.Text = "("
        k11.Text = ")"
        k12.Text = "_"
        k13.Text = "+"
        k16.Text = "َ"
        k17.Text = "ض"
        k18.Text = "ِ"
        k19.Text = "ڙ"
        k20.Text = "ٽ"
        k21.Text = "ث"
        k22.Text = "غ"
        k23.Text = "ھ"
        k24.Text = "ُ"
        k25.Text = "ڦ"
        k26.Text = "ڃ"
        k27.Text = "ڄ"
        k28.Text = "ٺ"
        k30.Text = "آ"
        k31.Text = "ش"
        k32.Text = "ڊ"
        k33.Text = "ڦ"
        k34.Text = "گھ"
        k35.Text = "ح"
        k36.Text = "جھ"
        k37.Text = "ڪ"
        k38.Text = ":"
        k39.Text = "؛"
        k40.Text = "ـ"
        k43.Text = "ذ"
        k44.Text = "ّ"
        k45.Text = "ظ"
        k46.Text = "ء"
        k47.Text = "ٻ"
        k48.Text = "ڻ"
        k49.Text = "۾"
        k52.Text = "؟"

    End Sub

    ''' <summary>
    ''' Runs on load and whenever shift is released, restoring every caption that sinShiftkeys
    ''' replaced.
    ''' </summary>
    Sub SinNormalkeys()

        k1.Text = "’"
        k2.Text = "1"
        k3.Text = "2"
        k4.Text = "3"
        k5.Text = "4"
        k6.Text = "5"
        k7.Text = "6"
        k8.Text = "7"
        k9.Text = "8"
        k10.Text = "9"
        k11.Text = "0"
        k12.Text = "ڏ"
        k13.Text = "ڌ"
        k16.Text = "ق"
        k17.Text = "ص"
        k18.Text = "ي"
        k19.Text = "ر"
        k20.Text = "ت"
        k21.Text = "ٿ"
        k22.Text = "ع"
        k23.Text = "ڳ"
        k24.Text = "و"
        k25.Text = "پ"
        k26.Text = "ڇ"
        k27.Text = "چ"
        k28.Text = "ڍ"
        k30.Text = "ا"
        k31.Text = "س"
        k32.Text = "د"
        k33.Text = "ف"
        k34.Text = "گ"
        k35.Text = "ه"
        k36.Text = "ج"
        k37.Text = "ڪ"
        k38.Text = "ل"
        k39.Text = "ک"
        k40.Text = "ڱ"
        k43.Text = "ز"
        k44.Text = "خ"
        k45.Text = "ط"
        k46.Text = "ڀ"
        k47.Text = "ب"
        k48.Text = "ن"
        k49.Text = "م"
        k50.Text = "،"
        k51.Text = "."
        k52.Text = "ئ"

    End Sub

    Private Sub k1_Click(sender As Object, e As EventArgs) Handles k1.Click

        ' Each key appends its current caption, so the inserted character follows whichever layout
        ' is showing. Text always goes at the end of the box, not at the caret.
        txtSearch.Text = txtSearch.Text + k1.Text

    End Sub

    Private Sub k2_Click(sender As Object, e As EventArgs) Handles k2.Click

        txtSearch.Text = txtSearch.Text + k2.Text

    End Sub

    Private Sub k3_Click(sender As Object, e As EventArgs) Handles k3.Click

        txtSearch.Text = txtSearch.Text + k3.Text

    End Sub

    Private Sub k4_Click(sender As Object, e As EventArgs) Handles k4.Click

        txtSearch.Text = txtSearch.Text + k4.Text

    End Sub

    Private Sub k5_Click(sender As Object, e As EventArgs) Handles k5.Click

        txtSearch.Text = txtSearch.Text + k5.Text

    End Sub

    Private Sub k6_Click(sender As Object, e As EventArgs) Handles k6.Click

        txtSearch.Text = txtSearch.Text + k6.Text

    End Sub

    Private Sub k7_Click(sender As Object, e As EventArgs) Handles k7.Click

        txtSearch.Text = txtSearch.Text + k7.Text

    End Sub

    Private Sub k8_Click(sender As Object, e As EventArgs) Handles k8.Click

        txtSearch.Text = txtSearch.Text + k8.Text

    End Sub

    Private Sub k9_Click(sender As Object, e As EventArgs) Handles k9.Click

        txtSearch.Text = txtSearch.Text + k9.Text

    End Sub

    Private Sub k10_Click(sender As Object, e As EventArgs) Handles k10.Click

        txtSearch.Text = txtSearch.Text + k10.Text

    End Sub

    Private Sub k11_Click(sender As Object, e As EventArgs) Handles k11.Click

        txtSearch.Text = txtSearch.Text + k11.Text

    End Sub

    Private Sub k12_Click(sender As Object, e As EventArgs) Handles k12.Click

        txtSearch.Text = txtSearch.Text + k12.Text

    End Sub

    Private Sub k13_Click(sender As Object, e As EventArgs) Handles k13.Click

        txtSearch.Text = txtSearch.Text + k13.Text

    End Sub

    Private Sub k16_Click(sender As Object, e As EventArgs) Handles k16.Click

        txtSearch.Text = txtSearch.Text + k16.Text

    End Sub

    Private Sub k17_Click(sender As Object, e As EventArgs) Handles k17.Click

        txtSearch.Text = txtSearch.Text + k17.Text

    End Sub

    Private Sub k18_Click(sender As Object, e As EventArgs) Handles k18.Click

        txtSearch.Text = txtSearch.Text + k18.Text

    End Sub

    Private Sub k19_Click(sender As Object, e As EventArgs) Handles k19.Click

        txtSearch.Text = txtSearch.Text + k19.Text

    End Sub

    Private Sub k20_Click(sender As Object, e As EventArgs) Handles k20.Click

        txtSearch.Text = txtSearch.Text + k20.Text

    End Sub

    Private Sub k21_Click(sender As Object, e As EventArgs) Handles k21.Click

        txtSearch.Text = txtSearch.Text + k21.Text

    End Sub

    Private Sub k22_Click(sender As Object, e As EventArgs) Handles k22.Click

        txtSearch.Text = txtSearch.Text + k22.Text

    End Sub

    Private Sub k23_Click(sender As Object, e As EventArgs) Handles k23.Click

        txtSearch.Text = txtSearch.Text + k23.Text

    End Sub

    Private Sub k24_Click(sender As Object, e As EventArgs) Handles k24.Click

        txtSearch.Text = txtSearch.Text + k24.Text

    End Sub

    Private Sub k25_Click(sender As Object, e As EventArgs) Handles k25.Click

        txtSearch.Text = txtSearch.Text + k25.Text

    End Sub

    Private Sub k26_Click(sender As Object, e As EventArgs) Handles k26.Click

        txtSearch.Text = txtSearch.Text + k26.Text

    End Sub

    Private Sub k27_Click(sender As Object, e As EventArgs) Handles k27.Click

        txtSearch.Text = txtSearch.Text + k27.Text

    End Sub

    Private Sub k28_Click(sender As Object, e As EventArgs) Handles k28.Click

        txtSearch.Text = txtSearch.Text + k28.Text

    End Sub

    Private Sub k30_Click(sender As Object, e As EventArgs) Handles k30.Click

        txtSearch.Text = txtSearch.Text + k30.Text

    End Sub

    Private Sub k31_Click(sender As Object, e As EventArgs) Handles k31.Click

        txtSearch.Text = txtSearch.Text + k31.Text

    End Sub

    Private Sub k32_Click(sender As Object, e As EventArgs) Handles k32.Click

        txtSearch.Text = txtSearch.Text + k32.Text

    End Sub

    Private Sub k33_Click(sender As Object, e As EventArgs) Handles k33.Click

        txtSearch.Text = txtSearch.Text + k33.Text

    End Sub

    Private Sub k34_Click(sender As Object, e As EventArgs) Handles k34.Click

        txtSearch.Text = txtSearch.Text + k34.Text

    End Sub

    Private Sub k35_Click(sender As Object, e As EventArgs) Handles k35.Click

        txtSearch.Text = txtSearch.Text + k35.Text

    End Sub

    Private Sub k36_Click(sender As Object, e As EventArgs) Handles k36.Click

        txtSearch.Text = txtSearch.Text + k36.Text

    End Sub

    Private Sub k37_Click(sender As Object, e As EventArgs) Handles k37.Click

        txtSearch.Text = txtSearch.Text + k37.Text

    End Sub

    Private Sub k38_Click(sender As Object, e As EventArgs) Handles k38.Click

        txtSearch.Text = txtSearch.Text + k38.Text

    End Sub

    Private Sub k39_Click(sender As Object, e As EventArgs) Handles k39.Click

        txtSearch.Text = txtSearch.Text + k39.Text

    End Sub

    Private Sub k40_Click(sender As Object, e As EventArgs) Handles k40.Click

        txtSearch.Text = txtSearch.Text + k40.Text

    End Sub

    Private Sub k43_Click(sender As Object, e As EventArgs) Handles k43.Click

        txtSearch.Text = txtSearch.Text + k43.Text

    End Sub

    Private Sub k44_Click(sender As Object, e As EventArgs) Handles k44.Click

        txtSearch.Text = txtSearch.Text + k44.Text

    End Sub

    Private Sub k45_Click(sender As Object, e As EventArgs) Handles k45.Click

        txtSearch.Text = txtSearch.Text + k45.Text

    End Sub

    Private Sub k46_Click(sender As Object, e As EventArgs) Handles k46.Click

        txtSearch.Text = txtSearch.Text + k46.Text

    End Sub

    Private Sub k47_Click(sender As Object, e As EventArgs) Handles k47.Click

        txtSearch.Text = txtSearch.Text + k47.Text

    End Sub

    Private Sub k48_Click(sender As Object, e As EventArgs) Handles k48.Click

        txtSearch.Text = txtSearch.Text + k48.Text

    End Sub

    Private Sub k49_Click(sender As Object, e As EventArgs) Handles k49.Click

        txtSearch.Text = txtSearch.Text + k49.Text

    End Sub

    Private Sub k50_Click(sender As Object, e As EventArgs) Handles k50.Click

        txtSearch.Text = txtSearch.Text + k50.Text

    End Sub

    Private Sub k51_Click(sender As Object, e As EventArgs) Handles k51.Click

        txtSearch.Text = txtSearch.Text + k51.Text

    End Sub

    Private Sub k52_Click(sender As Object, e As EventArgs) Handles k52.Click

        txtSearch.Text = txtSearch.Text + k52.Text

    End Sub

    Private Sub k54_Click(sender As Object, e As EventArgs) Handles k54.Click

        ' The space key adds a fixed space, whatever layout is active.
        txtSearch.Text = txtSearch.Text + " "

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

        ' The keyboard toggle works only while riversed is checked, which matches Label9 being
        ' visible only then.
        If riversed.Checked = True Then

            If GroupBox2.Visible = False Then

                GroupBox2.Visible = True

            Else
                GroupBox2.Visible = False
            End If
        End If

    End Sub

#End Region

#Region "Shift/CapsActivity"

    ''' <summary>
    ''' k42 and k53 mirror each other. Checking k42 sets k53, whose handler sets k42 again (no
    ''' change, so no further event) and applies the shift layout. Control then returns here and
    ''' applies the layout a second time. The loop ends because CheckedChanged fires only on a real
    ''' change.
    ''' </summary>
    Private Sub k42_CheckedChanged(sender As Object, e As EventArgs) Handles k42.CheckedChanged

        If k42.Checked = True Then

            k53.Checked = True
            sinShiftkeys()
        End If

        If k42.Checked = False Then

            k53.Checked = False
            SinNormalkeys()
        End If

    End Sub

    ''' <summary>
    ''' Mirror of k42_CheckedChanged; either key can start the switch.
    ''' </summary>
    Private Sub k53_CheckedChanged(sender As Object, e As EventArgs) Handles k53.CheckedChanged

        If k53.Checked = True Then

            k42.Checked = True
            sinShiftkeys()
        End If

        If k53.Checked = False Then

            k42.Checked = False
            SinNormalkeys()
        End If

    End Sub

#End Region

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

        ' A second way to hide the keyboard group, besides Label9 and the Search button.
        GroupBox2.Visible = False

    End Sub

    Private Sub txtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSearch.KeyPress

        ' Enter runs the same search as Button1 by calling its handler directly.
        If e.KeyChar = ControlChars.Cr Then

            Button1_Click(sender, New System.EventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Raised by every on-screen key press as well as by typing, but it does nothing.
    ''' </summary>
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged

    End Sub

End Class
