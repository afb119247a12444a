''' <summary>
''' The Jet rules the jobs rest on, through the OleDb stand-in as the program calls it: its own
''' OleDbCommand type on its connection cnn (reached late bound, since System.Data names the type too).
''' </summary>
<TestFixture>
Public Class OleDbTests
    Shared ReadOnly CommandType As Type = GetType(EGramsevakPro.MDI).Assembly.GetType("System.Data.OleDb.OleDbCommand", True)

    <SetUp>
    Public Sub FreshDatabase()
        TestDatabase.Fresh()
        EGramsevakPro.ConnectToDatabase()
    End Sub

    Shared Function Command(sql As String, ParamArray values As Object()) As Object
        Dim cmd As Object = Activator.CreateInstance(CommandType, sql, EGramsevakPro.cnn)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return cmd
    End Function

    Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        Return Command(sql, values).ExecuteScalar()
    End Function

    Shared Sub Run(sql As String, ParamArray values As Object())
        Command(sql, values).ExecuteNonQuery()
    End Sub

    <Test>
    Public Sub ParametersAreBoundByPositionWhateverTheirNames()
        ' FrmApplicationFormNew.6.vb: @TalukaName in the SQL, @TaukaName added.
        Dim cmd As Object = Activator.CreateInstance(CommandType, "Insert into tblTalukaMaster(Taluka_ID,Taluka_Name,Taluka_District)values(@srno,@TalukaName,@DistName)", EGramsevakPro.cnn)
        cmd.Parameters.Add(Activator.CreateInstance(GetType(EGramsevakPro.MDI).Assembly.GetType("System.Data.OleDb.OleDbParameter", True), "@Srno", 7))
        cmd.Parameters.AddWithValue("@TaukaName", "अकोट")
        cmd.Parameters.AddWithValue("@DistName ", "अकोला")
        cmd.ExecuteNonQuery()
        Assert.AreEqual("अकोला", Scalar("Select Taluka_District from tblTalukaMaster where Taluka_ID=? and Taluka_Name=@anything", 7, "अकोट"))
        ' A name used twice is one value; extra values are ignored; too few is an error.
        Assert.AreEqual(1L, Scalar("Select count(*) from tblTalukaMaster where (Taluka_Name like '%'+@s+'%' or Taluka_District like '%' + @S + '%') and Taluka_ID=@id", "अको", 7, "extra"))
        Dim ex As Exception = Assert.Catch(Sub() Scalar("Select count(*) from tblTalukaMaster where Taluka_ID=? and Taluka_Name=?", 7))
        Assert.AreEqual("OleDbException", ex.GetType.Name)
    End Sub

    <Test>
    Public Sub DateLiteralsAndDateTextMatchStoredDates()
        Run("Insert into tblNamuna10Receipt (Receipt_ID,Receipt_Date,Receipt_VillageName) values (1,#12/15/2024#,'V')")
        Run("Insert into tblNamuna10Receipt (Receipt_ID,Receipt_Date,Receipt_VillageName) values (2,?,'V')", New Date(2025, 1, 20))
        Assert.AreEqual(New Date(2024, 12, 15), Scalar("Select Receipt_Date from tblNamuna10Receipt where Receipt_ID=1"))
        Assert.AreEqual(2L, Scalar("Select count(*) from tblNamuna10Receipt where Receipt_Date between #12/01/2024# and #01/31/2025#"))
        ' Text bound against a date column is read day first, as Jet does on an Indian Windows.
        Assert.AreEqual(1L, Scalar("Select count(*) from tblNamuna10Receipt where Receipt_Date between @a and @b", "01/01/2025", "31/01/2025"))
    End Sub

    <Test>
    Public Sub AccessFunctionsAndOperatorsAreTranslated()
        Assert.AreEqual(12.5, Scalar("Select Val('12.5abc')"))
        Assert.AreEqual("123.46", Scalar("Select Format(123.456,'0.00')"))
        Assert.AreEqual(3.0, CDbl(Scalar("Select IIf(IsNull(Null),0,Val('7')) + IIf(IsNull('3'),0,Val('3'))")))
        Run("Insert into tblTalukaMaster(Taluka_ID,Taluka_Name,Taluka_District) values (1,'अकोट',Null)")
        Run("Insert into tblTalukaMaster(Taluka_ID,Taluka_Name,Taluka_District) values (2,'तेल्हारा','अकोला')")
        Assert.AreEqual("अकोट()", Scalar("Select Taluka_Name & '(' & Taluka_District & ')' from tblTalukaMaster where Taluka_ID=1"))
        Assert.AreEqual(11L, Scalar("Select True + Yes*10 + No*100 + False*1000"))
        Assert.AreEqual(2L, Scalar("Select TOP 1 Taluka_ID from tblTalukaMaster order by Taluka_ID desc"))
    End Sub

    <Test>
    Public Sub SchemaChangesTheStartupRoutinesSendWork()
        ' Two columns in one ADD, an Access Yes/No that reads False on old rows, ALTER COLUMN.
        Run("Insert into tblTalukaMaster(Taluka_ID) values (1)")
        Run("ALTER TABLE tblTalukaMaster ADD COLUMN Taluka_Flag YESNO, Taluka_Note MEMO")
        Assert.AreEqual(False, Scalar("Select Taluka_Flag from tblTalukaMaster"))
        Run("ALTER TABLE tblTalukaMaster ALTER COLUMN Taluka_Note TEXT(100)")
        Run("Update tblTalukaMaster set Taluka_Flag=Yes")
        Assert.AreEqual(True, Scalar("Select Taluka_Flag from tblTalukaMaster"))
        Assert.That(EGramsevakPro.CheckColumnExist("Taluka_Note", "tblTalukaMaster"))
    End Sub

    <Test>
    Public Sub UpdateWithInnerJoinCopiesAcrossTables()
        Run("Insert into tblApplicationNew (id, App_17_Total1) values (5, '150')")
        Run("Insert into tblNamuna9YrWise (N9_N8ID, N9_FYR) values (5, '2024-2025')")
        Run("UPDATE tblNamuna9YrWise AS T1 INNER JOIN tblApplicationNew AS T2 ON T1.N9_N8ID = T2.id SET T1.N9_CHALUGHAR = IIF(T2.App_17_Total1 IS NULL,0,T2.App_17_Total1) WHERE T1.N9_FYR=?", "2024-2025")
        Assert.AreEqual(150.0, Scalar("Select N9_CHALUGHAR from tblNamuna9YrWise"))
    End Sub
End Class
