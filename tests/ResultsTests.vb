''' <summary>
''' These tests drive Results.calc through the program's default form instances. Each case writes a
''' marking and an optional suffix into Form1's text boxes, runs calc, and reads the labels on the
''' shared Results instance. Every Decode call returns that same instance, so an earlier call's
''' output stays in place until a later calc overwrites or clears it.
''' </summary>
Public Class ResultsTests

    ' Through the program's own default instances: Results.calc reads this Form1.
    Private Function Decode(marking As String, Optional suffix As String = "") As Global.idecode.Results
        With Global.idecode.My.MyProject.Forms
            .Form1.TextBox1.Text = marking
            .Form1.TextBox2.Text = suffix
            .Results.calc()
            Return .Results
        End With
    End Function

    <Fact>
    Public Sub DecodesMarkingWithSuffix()
        ' Week "02" is applied to each decade year. In 1974, 1 January falls on a Tuesday, so week
        ' 2 runs from Sunday the 6th to Saturday the 12th.
        Dim r = Decode("3402A1234", "0567")
        Assert.Equal("●   02. week of 1974", r.fpo1.Text)
        Assert.Equal("●   02. week of 1984", r.fpo2.Text)
        Assert.Equal("●   02. week of 1994", r.fpo3.Text)
        Assert.Equal("●   02. week of 2004", r.fpo4.Text)
        Assert.Equal("●   02. week of 2014", r.fpo5.Text)
        Assert.Equal({CStr(#1/6/1974#), CStr(#1/12/1974#), CStr(#1/8/1984#), CStr(#1/14/1984#),
                      CStr(#1/2/1994#), CStr(#1/8/1994#), CStr(#1/4/2004#), CStr(#1/10/2004#),
                      CStr(#1/5/2014#), CStr(#1/11/2014#)},
                     {r.t197x1.Text, r.t197x2.Text, r.t198x1.Text, r.t198x2.Text, r.t199x1.Text,
                      r.t199x2.Text, r.t200x1.Text, r.t200x2.Text, r.t201x1.Text, r.t201x2.Text})
        Assert.Equal("Costa Rica", r.cntrycode.Text)
        Assert.Equal("●   A1234-0567", r.Label2.Text)
    End Sub

    <Fact>
    Public Sub WeekOneMayStartInTheYearBefore()
        ' 1998-01-01 is a Thursday, so week 1 of 1998 starts on Sunday 1997-12-28.
        Dim r = Decode("2801")
        Assert.Equal(CStr(#12/28/1997#), r.t199x1.Text)
        Assert.Equal(CStr(#1/3/1998#), r.t199x2.Text)
    End Sub

    <Fact>
    Public Sub CodeNotInTableIsUnknown()
        ' Changing the leading "34" to "B4" yields "Unknown" rather than a country.
        Assert.Equal("Unknown", Decode("B402").cntrycode.Text)
    End Sub

    <Fact>
    Public Sub EmptyOrNonNumericWeekClearsDatesOfEarlierMarking()
        For Each marking In {"34", "34xy"}
            Dim r = Decode("3402")
            ' The variable r is the same form as the one this call fills, so it shows whether the
            ' "3402" dates were cleared.
            Decode(marking)
            Assert.Equal("", r.t197x1.Text)
            Assert.Equal("", r.t201x2.Text)
        Next
    End Sub
End Class
