''' <summary>
''' Decodes a code typed into Form1's first text box and fills this dialog with what the code
''' implies: the serial, candidate manufacture weeks in five decades, the date range of each week,
''' and a country. Only calc reads the input, and the Load handler does nothing, so the labels keep
''' their designed text until calc is called. Characters are taken by position: the first is the
''' country code, the second the last digit of the year, the third and fourth the week, and up to
''' nine from the fifth the serial. Each date box is computed in its own Try, so a failure blanks
''' that box and leaves the others.
''' </summary>
Public Class Results

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting DialogResult before Close lets a caller that opened this form with ShowDialog
        ' read which button ended it.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Results_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub


    Public Sub calc()
        ' Mid returns an empty string when the text is shorter than the start position, so a short
        ' code yields empty parts rather than an error.
        Dim cntry As String = Mid(Form1.TextBox1.Text, 1, 1)

        Dim week, yr As String

        yr = Mid(Form1.TextBox1.Text, 2, 1)
        week = Mid(Form1.TextBox1.Text, 3, 2)
        ' Nine characters are taken from position 5, and fewer come back if the code ends sooner.
        Dim sn As String = Mid(Form1.TextBox1.Text, 5, 9)

        ' The serial is joined to whatever is in Form1's second text box, with a hyphen between
        ' them.
        Label2.Text = "●   " & sn & "-" & Form1.TextBox2.Text

        'Possible manufacture date calculation
        fpo1.Text = "●   " & week & ". week of 197" & yr
        fpo2.Text = "●   " & week & ". week of 198" & yr
        fpo3.Text = "●   " & week & ". week of 199" & yr
        fpo4.Text = "●   " & week & ". week of 200" & yr
        fpo5.Text = "●   " & week & ". week of 201" & yr

        ' Each decade gets a pair of Try blocks. The x1 box receives the Sunday that starts the
        ' week and the x2 box the Saturday that ends it. The year is the decade prefix with the
        ' single year digit appended.
        Try
            Dim weekNumber As Integer
            ' The string-to-Integer conversion throws on an empty or non-numeric week. The Catch
            ' then empties this box, so no date of an earlier marking is left in it.
            weekNumber = week

            Dim d As Date = Date.Parse("1.1.197" & yr)
            ' Subtracting DayOfWeek, where Sunday is 0, gives the Sunday on or before 1 January,
            ' and then whole weeks are added. For week 1 of 2005, 1 January is a Saturday, so the
            ' week starts on 2004-12-26. A week of 00 lands one week before that Sunday, and weeks
            ' past the end of the year run on into the next year.
            d = d.Date.AddDays((7 * (weekNumber - 1)) - d.DayOfWeek)
            ' The Date is turned into text implicitly, in the current culture's date format.
            t197x1.Text = d
        Catch ex As Exception
            t197x1.Text = ""
        End Try

        Try
            Dim weekNumber As Integer
            weekNumber = week

            Dim d As Date = Date.Parse("1.1.197" & yr)
            d = d.Date.AddDays((7 * (weekNumber - 1)) - d.DayOfWeek)
            ' The last date is the Saturday after it, e.g. 1998-03-07 for week 10 of 1998.
            d = d.Date.AddDays(6)
            t197x2.Text = d
        Catch ex As Exception
            t197x2.Text = ""
        End Try

        Try
            Dim weekNumber As Integer
            weekNumber = week

            Dim d As Date = Date.Parse("1.1.198" & yr)
            d = d.Date.AddDays((7 * (weekNumber - 1)) - d.DayOfWeek)
            t198x1.Text = d
        Catch ex As Exception
            t198x1.Text = ""
        End Try

        Try
            Dim weekNumber As Integer
            weekNumber = week

            Dim d As Date = Date.Parse("1.1.198" & yr)
            d = d.Date.AddDays((7 * (weekNumber - 1)) - d.DayOfWeek)
            d = d.Date.AddDays(6)
            t198x2.Text = d
        Catch ex As Exception
            t198x2.Text = ""
        End Try

        Try
            Dim weekNumber As Integer
            weekNumber = week

            Dim d As Date = Date.Parse("1.1.199" & yr)
            d = d.Date.AddDays((7 * (weekNumber - 1)) - d.DayOfWeek)
            t199x1.Text = d
        Catch ex As Exception
            t199x1.Text = ""
        End Try

        Try
            Dim weekNumber As Integer
            weekNumber = week

            Dim d As Date = Date.Parse("1.1.199" & yr)
            d = d.Date.AddDays((7 * (weekNumber - 1)) - d.DayOfWeek)
            d = d.Date.AddDays(6)
            t199x2.Text = d
        Catch ex As Exception
            t199x2.Text = ""
        End Try

        Try
            Dim weekNumber As Integer
            weekNumber = week

            Dim d As Date = Date.Parse("1.1.200" & yr)
            d = d.Date.AddDays((7 * (weekNumber - 1)) - d.DayOfWeek)
            t200x1.Text = d
        Catch ex As Exception
            t200x1.Text = ""
        End Try

        Try
            Dim weekNumber As Integer
            weekNumber = week

            Dim d As Date = Date.Parse("1.1.200" & yr)
            d = d.Date.AddDays((7 * (weekNumber - 1)) - d.DayOfWeek)
            d = d.Date.AddDays(6)
            t200x2.Text = d
        Catch ex As Exception
            t200x2.Text = ""
        End Try

        Try
            Dim weekNumber As Integer
            weekNumber = week

            Dim d As Date = Date.Parse("1.1.201" & yr)
            d = d.Date.AddDays((7 * (weekNumber - 1)) - d.DayOfWeek)
            t201x1.Text = d
        Catch ex As Exception
            t201x1.Text = ""
        End Try

        Try
            Dim weekNumber As Integer
            weekNumber = week

            Dim d As Date = Date.Parse("1.1.201" & yr)
            d = d.Date.AddDays((7 * (weekNumber - 1)) - d.DayOfWeek)
            d = d.Date.AddDays(6)
            t201x2.Text = d
        Catch ex As Exception
            t201x2.Text = ""
        End Try

        ' Only the exact characters listed are recognised, and several codes name the same
        ' country. Any other first character, including none at all, shows Unknown.
        If cntry = "0" Then
            cntrycode.Text = "Costa Rica"
        ElseIf cntry = "1" Then
            cntrycode.Text = "Philippines"
        ElseIf cntry = "2" Then
            cntrycode.Text = "USA"
        ElseIf cntry = "3" Then
            cntrycode.Text = "Costa Rica"
        ElseIf cntry = "4" Then
            cntrycode.Text = "USA"
        ElseIf cntry = "5" Then
            cntrycode.Text = "China"
        ElseIf cntry = "6" Then
            cntrycode.Text = "USA"
        ElseIf cntry = "7" Then
            cntrycode.Text = "Philippines"
        ElseIf cntry = "8" Then
            cntrycode.Text = "Ireland"
        ElseIf cntry = "9" Then
            cntrycode.Text = "Malaysia"
        ElseIf cntry = "A" Then
            cntrycode.Text = "Malaysia"
        ElseIf cntry = "C" Then
            cntrycode.Text = "USA"
        ElseIf cntry = "E" Then
            cntrycode.Text = "Philippines"
        ElseIf cntry = "G" Then
            cntrycode.Text = "Japan"
        ElseIf cntry = "I" Then
            cntrycode.Text = "Malaysia"
        ElseIf cntry = "K" Then
            cntrycode.Text = "Korea"
        ElseIf cntry = "L" Then
            cntrycode.Text = "Malaysia"
        ElseIf cntry = "Q" Then
            cntrycode.Text = "Malaysia"
        ElseIf cntry = "R" Then
            cntrycode.Text = "Philippines"
        ElseIf cntry = "Y" Then
            cntrycode.Text = "Ireland"
        ElseIf cntry = "U" Then
            cntrycode.Text = "Philippines"
        ElseIf cntry = "X" Then
            cntrycode.Text = "USA"
        Else
            cntrycode.Text = "Unknown"
        End If

    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Hands the fixed web address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.dalrinia.jimdo.com/")
    End Sub
End Class
