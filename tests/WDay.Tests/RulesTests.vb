' Rules that the jobs rest on: leading zeros of the exchanged numbers, and the UTC time stamps of a QSO.
Public Class RulesTests
    <Fact>
    Public Sub Contr_Zero_drops_one_leading_zero_and_flags_it()
        X_Err_Zero = False
        Contr_Zero("07")
        Assert.Equal("7", X_value_Z)
        Assert.True(X_Err_Zero)
        ' One zero goes per call: "007" keeps "07", and a lone "0" leaves an empty value.
        Contr_Zero("007")
        Assert.Equal("07", X_value_Z)
        Contr_Zero("0")
        Assert.Equal("", X_value_Z)
        ' Reset first, so the False below shows that the call on "17" raised no flag.
        X_Err_Zero = False
        Contr_Zero("17")
        Assert.Equal("17", X_value_Z)
        Assert.False(X_Err_Zero)
    End Sub

    <Fact>
    Public Sub Data_Time_Utc_fills_the_date_and_time_forms()
        Data_Time_Utc()
        Assert.Matches("^\d\d/\d\d/\d{4}$", X_Dat_Utc)
        Assert.Matches("^\d\d:\d\d:\d\d$", X_Time_Utc)
        Assert.Matches("^\d{12}$", X_Dat_Tim_Att)
        ' The 12-digit stamp is the coded date followed by the coded time.
        Assert.Equal(X_Dat_Ucod & X_Time_Ucod, X_Dat_Tim_Att)
        Dim t As Date = Date.ParseExact(X_Time_Utc, "HH:mm:ss", Nothing)
        Dim o As Date = Date.ParseExact(X_Time_Ou, "HH:mm:ss", Nothing)
        ' Adding 1440 before Mod wraps past midnight: 23:59:30 to 00:00:30 gives -1439 + 1440 = 1
        ' minute.
        Assert.Equal(1, CInt((o - t).TotalMinutes + 1440) Mod 1440)
    End Sub
End Class
