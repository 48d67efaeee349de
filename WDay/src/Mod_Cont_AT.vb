' Stores, in the AT_NUM column of each COUNTRY row with PREF_DEL = 'N', the number of DIR_GEN
' stations for that prefix that have AT_NOAT = 'A', ABIL_WD = 'Y', ABIL_SOSPESA = 'N' and UNIT
' above zero. AT_Agg_Cont walks the countries, Conta counts and Agg_AT_Num writes. The prefix
' passes between them only through the module field X_Pref, so Conta has to run right after X_Pref
' is set. All three share con_D, which stays open while the country reader is being read.
Imports System.Data.SqlServerCe
Module mod_Cont_AT


#Region "Determino Fono/Appena fono"

    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim cmd, cmd1, cmd2 As SqlCeCommand
    Dim myDA, myDA1, myDA2 As SqlCeDataAdapter
    Dim myDataSet, myDataSet1, myDataSet2 As DataSet

    Dim X_sSQL(2) As String
    Dim X_Pref As Integer = 1
    Dim X_Num_AT As Integer = 0
    Public Sub AT_Agg_Cont()


        X_sSQL(0) = "SELECT * FROM COUNTRY WHERE PREF_DEL = 'N'ORDER BY PREFIX"


        cmd = New SqlCeCommand(X_sSQL(0), con_D)

        If con_D.State = ConnectionState.Closed Then con_D.Open()
        Dim myreader As SqlCeDataReader = cmd.ExecuteReader

        While myreader.Read()
            'prefisso
            X_Pref = myreader("PREFIX").ToString()
            Conta()
        End While
        myreader.Close()

        con_D.Close()

    End Sub

    Private Sub Conta()
        'Conto le stazioni AT del prefisso


        X_sSQL(1) = "SELECT COUNT(*) AS X_ATn FROM DIR_GEN WHERE PREFIX = " & X_Pref & " "
        X_sSQL(1) = X_sSQL(1) & " AND AT_NOAT = 'A' AND ABIL_WD = 'Y' AND ABIL_SOSPESA = 'N' AND UNIT > 0"
        cmd1 = New SqlCeCommand(X_sSQL(1), con_D)

        If con_D.State = ConnectionState.Closed Then con_D.Open()
        Dim myreader As SqlCeDataReader = cmd1.ExecuteReader

        While myreader.Read()
            X_Num_AT = myreader("X_ATn").ToString()

            ' COUNT(*) always returns one row, so each prefix gets exactly one update, with 0 when
            ' no station matches.
            Agg_AT_Num(X_Num_AT)
        End While
        myreader.Close()

    End Sub

    Private Sub Agg_AT_Num(ByVal X_Sc As Integer)

        X_sSQL(2) = "UPDATE COUNTRY SET AT_NUM = " & X_Sc & " WHERE PREFIX =" & X_Pref

        cmd2 = New SqlCeCommand(X_sSQL(2), con_D)

        If con_D.State = ConnectionState.Closed Then con_D.Open()
        cmd2.ExecuteNonQuery()

    End Sub


#End Region

End Module
