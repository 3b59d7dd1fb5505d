''' <summary>
''' Fills three drop-down lists from three parallel tables and keeps them on the same index, so
''' choosing an entry in any one list selects the matching entry in the other two. JTCW1.Infuse is
''' called before the tables are read, and the opening index comes from the current year. The three
''' change handlers share the c flags so that a change made in code does not bounce back.
''' Double-clicking the form shows an information box and a link, and clicking the box hides them
''' again.
''' </summary>
Public Class JTCNC
    ''' <summary>
    ''' A flag cXY set to 1 means list X has just moved list Y, so Y's handler clears the flag and
    ''' returns instead of moving the others again.
    ''' </summary>
    Dim c11, c12, c13, c21, c22, c23, c31, c32, c33, unit, m, nn, k As Integer
    Dim jack, test, temp As String
    Dim yearset As Date
    Dim thisyear, dn As Integer
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Visible = False
        LinkLabel1.Visible = False
        TextBox1.Text = "LORROFEN NengoConvert Ver. 1.0" + vbCrLf
        TextBox1.Text = TextBox1.Text + "Copyright © 2010" + vbCrLf
        TextBox1.Text = TextBox1.Text + "Sample Language Partners" + vbCrLf
        TextBox1.Text = TextBox1.Text + "for Windows XP, Vista, and Windows 7" + vbCrLf
        TextBox1.Text = TextBox1.Text + "Go to" + vbCrLf
        TextBox1.Text = TextBox1.Text + "                          " + vbCrLf
        TextBox1.Text = TextBox1.Text + "to download the lastest free version."
        JTCW1.Infuse()
        ' Items are added from entry 1337 down to entry 1, so list item j holds table entry 1337 −
        ' j: item 0 holds entry 1337 and item 1336 holds entry 1. Entry 0 only fills the list's
        ' text.
        dn = 1337
        ComboBox1.Text = JTCW1.ddb1(0)
        For n = 1 To dn
            k = dn - n + 1
            ComboBox1.Items.Add(JTCW1.ddb1(k))
        Next n
        ComboBox2.Text = JTCW1.ddb2(0)
        For n = 1 To dn
            k = dn - n + 1
            ComboBox2.Items.Add(JTCW1.ddb2(k))
        Next n
        ComboBox3.Text = JTCW1.ddb3(0)
        For n = 1 To dn
            k = dn - n + 1
            ComboBox3.Items.Add(JTCW1.ddb3(k))
        Next n
        yearset = Now()
        thisyear = Year(yearset)
        ' Index 15 is the year 2010 and each later year is one index lower, so 2024 gives 1. A year
        ' past the table's last, 2025 at index 0, opens on index 0. Setting ComboBox1 moves the
        ' other two lists through its handler.
        dn = 15 - (thisyear - 2010)
        If dn < 0 Then dn = 0
        ComboBox1.SelectedIndex = dn
        Application.DoEvents()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Picking in ComboBox1 sets c12 and c13. Moving ComboBox2 then fires its handler, which
        ' finds c12 set and clears it, and ComboBox3 does the same with c13.
        If c21 = 1 Or c31 = 1 Then
            If c21 = 1 Then c21 = 0
            If c31 = 1 Then c31 = 0
        Else
            m = ComboBox1.SelectedIndex
            c12 = 1
            c13 = 1
            ComboBox2.SelectedIndex = m
            ComboBox3.SelectedIndex = m
            Application.DoEvents()
        End If
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Works like ComboBox1's handler, with c21 and c23 as the flags this list raises.
        If c12 = 1 Or c32 = 1 Then
            If c12 = 1 Then c12 = 0
            If c32 = 1 Then c32 = 0
        Else
            m = ComboBox2.SelectedIndex
            c21 = 1
            c23 = 1
            ComboBox1.SelectedIndex = m
            ComboBox3.SelectedIndex = m
            Application.DoEvents()
        End If
    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Works the same way, raising c31 and c32 for the two lists it moves.
        If c23 = 1 Or c13 = 1 Then
            If c23 = 1 Then c23 = 0
            If c13 = 1 Then c13 = 0
        Else
            m = ComboBox3.SelectedIndex
            c31 = 1
            c32 = 1
            ComboBox1.SelectedIndex = m
            ComboBox2.SelectedIndex = m
            Application.DoEvents()
        End If
    End Sub
    Private Sub Form1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        TextBox1.Visible = True
        LinkLabel1.Visible = True
    End Sub
    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        TextBox1.Visible = False
        LinkLabel1.Visible = False
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the fixed address with the system's default handler.
        Process.Start("http://www.sample-partners.example/faq.htm")
    End Sub
End Class
