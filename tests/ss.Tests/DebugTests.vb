''' <summary>
''' Checks that opening and closing frm_debug rewrites date text in records into the form
''' CDate(...).ToString produces, while values already in that form and non-date text stay
''' unchanged.
''' </summary>
Public Class DebugTests

    <Fact>
    Public Sub LoadRewritesDatesIntoTheSavedFormAndLeavesOthersAlone()
        ResetDatabase()
        Dim savedForm = CDate("1/2/2009 10:30:00").ToString
        ' Record 1 holds an ISO date and a loose time, "3/5/2007  9:00 A", with a double space and
        ' a bare A; both must come back in the saved form.
        Insert("records", "documentnumber", "1", "processentrycourtdate", "2008-03-05", "returnentrydateserved", "3/5/2007  9:00 A")
        Insert("records", "documentnumber", "2", "processentrydateinvoiced", savedForm, "returnentryserverpaydate", "not paid yet")
        LogIn()

        Dim debug As New frm_debug
        ' The assertions rely on the rewrite being finished by the time Show and Close return.
        debug.Show()
        debug.Close()

        Assert.Equal(CDate("2008-03-05").ToString, Scalar("SELECT processentrycourtdate FROM records WHERE documentnumber=1"))
        Assert.Equal(CDate("3/5/2007 9:00 AM").ToString, Scalar("SELECT returnentrydateserved FROM records WHERE documentnumber=1"))
        Assert.Equal(savedForm, Scalar("SELECT processentrydateinvoiced FROM records WHERE documentnumber=2"))
        Assert.Equal("not paid yet", Scalar("SELECT returnentryserverpaydate FROM records WHERE documentnumber=2"))
    End Sub

End Class
