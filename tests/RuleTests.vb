''' <summary>
''' Checks IniFiles and clsSQLite on their own, without the form, against files in the working
''' folder.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub IniKeysIgnoreCaseAndMissingOnesGiveTheDefault()
        File.Delete("rules.cfg")
        Dim ini As New IniFiles("rules.cfg")
        Assert.Equal(7, ini.GetInteger("Settings", "Width", 7))
        ini.WriteBoolean("Settings", "ByCallsign", True)
        ini.WriteInteger("Other", "Width", 5)
        Assert.True(ini.GetBoolean("settings", "ByCallSign", False))
        ' Upper-case names find the existing key, so its line is rewritten in the new case rather
        ' than added.
        ini.WriteBoolean("SETTINGS", "BYCALLSIGN", False)
        Assert.False(New IniFiles("rules.cfg").GetBoolean("Settings", "ByCallSign", True))
        ' Width exists only under Other, so the Settings lookup still gives the default.
        Assert.Equal(7, ini.GetInteger("Settings", "Width", 7))
        Assert.Equal(5, ini.GetInteger("Other", "Width", 7))
        Assert.Equal({"[Settings]", "BYCALLSIGN=False", "[Other]", "Width=5"}, File.ReadAllLines("rules.cfg"))
    End Sub

    <Fact>
    Public Sub ScalarWithoutRowIsNothing()
        File.Delete("rules.db")
        Dim db As New clsSQLite()
        ' Closing with nothing open is allowed and does nothing.
        db.CloseDatabase()
        db.OpenDatabase("rules.db")
        db.ExecuteNonQuery("create table t(a text)")
        Assert.Null(db.ExecuteScalar("select a from t"))
        db.ExecuteNonQuery("insert into t values(?)", "x")
        Assert.Equal("x", db.ExecuteScalar("select a from t"))
        db.CloseDatabase()
    End Sub

End Class
