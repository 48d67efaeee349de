''' <summary>
''' Reads the UTC clock once and fills the shared date and time fields from that single instant. It
''' writes them in slash and colon display forms and in compact digit forms, and also stores the
''' time one minute later.
''' </summary>
Module mod_Time_Utc
    Private data_Utc As Date
    Private data1_Utc As Date
    Private X_St As String
    Public Sub Data_Time_Utc()
        data_Utc = DateTime.UtcNow
        data1_Utc = data_Utc
        X_Year_Utc = data_Utc.Year
        X_Month_Utc = data_Utc.Month
        X_Day_Utc = data_Utc.Day
        X_Min_Agg = data_Utc.Minute
        X_Dat_Utc = Format$(data_Utc, "dd MM yyyy")
        X_Dat_Utc = Replace(X_Dat_Utc, " ", "/", 1, -1, CompareMethod.Binary)
        X_Dat_Ucod = Format(data_Utc, "yyyyMMdd")
        X_Time_Utc = Format(data_Utc, "HH mm ss")
        X_Time_Utc = Replace(X_Time_Utc, " ", ":", 1, -1, CompareMethod.Binary)
        X_Time_Ucod = Format(data_Utc, "HHmm")
        ' Adding a minute can roll past midnight, so 23:59:30 gives 00:00:30; only the time part
        ' is kept.
        data1_Utc = data1_Utc.AddMinutes(1)
        X_Time_Ou = Format(data1_Utc, "HH mm ss")
        X_Time_Ou = Replace(X_Time_Ou, " ", ":", 1, -1, CompareMethod.Binary)
        X_St = X_Dat_Ucod & X_Time_Ucod
        X_Dat_Tim_Att = X_St
    End Sub

End Module
