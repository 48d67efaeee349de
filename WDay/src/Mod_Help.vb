' Looks up the help page for a form number and page code in PAGINE_HELP, limited to contest type
' 3, and stores its SEGNA_LIB01 value in the shared X_Fil_Guid.
Imports System.Data
Imports System.Data.SqlServerCe
Module mod_Help


#Region "Dichiarazione Variabili"

    '---- Apertura Data Base -----'
    Dim con_W As New SqlCeConnection("Data Source=|DataDirectory|\Wd.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim con_D As New SqlCeConnection("Data Source=|DataDirectory|\Db_Gen.db.sdf;Password=YOUR_DB_PASSWORD")
    Dim cmd As SqlCeCommand
    Dim myDA As SqlCeDataAdapter
    Dim myDataSet As DataSet
    Dim X_sSQL(1) As String

#End Region


    Public Sub Help_Page(X_Form_Num As Integer, X_Pag_Help As Integer)


        X_sSQL(1) = "SELECT * FROM PAGINE_HELP WHERE TIPO_CONTEST = 3 "
        X_sSQL(1) = X_sSQL(1) & "AND NUM_FORM = " & X_Form_Num & " "
        X_sSQL(1) = X_sSQL(1) & "AND CODE_PAG = " & X_Pag_Help

        cmd = New SqlCeCommand(X_sSQL(1), con_W)
        If con_W.State = ConnectionState.Closed Then con_W.Open()
        Dim myreader As SqlCeDataReader = cmd.ExecuteReader

        While myreader.Read()

            ' If several rows match, the last one read wins; if none match, X_Fil_Guid keeps its
            ' earlier value.
            X_Fil_Guid = myreader("SEGNA_LIB01").ToString()
            X_Pag_Help = myreader("CODE_PAG").ToString()

        End While

        con_W.Close()
    End Sub


End Module
