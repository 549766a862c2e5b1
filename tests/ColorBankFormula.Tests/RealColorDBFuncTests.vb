Imports Xunit

''' <summary>
''' Each test works against the live MariaDB and uses a Db.Unique code or user. Rows left by other
''' runs therefore never match its queries.
''' </summary>
Public Class RealColorDBFuncTests
    ''' <summary>rdata is 1-based and interleaved by wavelength: r{angle}_{wave} is rdata((wave-40)*5+angle+1).</summary>
    Friend Shared Sub AssertReflectances(ByVal row As DataRow, ByVal rdata() As Double)
        ' 31 wavelengths times 5 angles gives 155 values. For example, wave 42 at angle 1 maps to
        ' (2)*5+1+1 = 12, so r1_42 must hold rdata(12).
        For wave = 40 To 70
            For angle = 0 To 4
                Assert.Equal(rdata((wave - 40) * 5 + angle + 1), CDbl(row("r" & angle & "_" & wave)))
            Next
        Next
    End Sub

    Friend Shared Function Reflectances(ByVal offset As Double) As Double()
        Dim rdata(155) As Double
        For k = 1 To 155
            ' Every value is distinct and fractional; with offset 1000, k = 12 gives 1012.5. This
            ' catches rounding, as well as swapped or shifted columns.
            rdata(k) = offset + k + 0.5
        Next
        Return rdata
    End Function

    ''' <summary>One row per angle r0 .. r4, one column per component.</summary>
    Private Shared Function Values(ByVal offset As Double, ByVal components As Integer) As Double(,)
        ' data(i,j) = offset + 10i + j + 0.25. For example, Values(100,3)(2,1) = 100 + 20 + 1 +
        ' 0.25 = 121.25.
        Dim data(4, components - 1) As Double
        For i = 0 To 4
            For j = 0 To components - 1
                data(i, j) = offset + 10 * i + j + 0.25
            Next
        Next
        Return data
    End Function

    Private Shared Sub AssertValues(ByVal table As String, ByVal code As String, ByVal names As String, ByVal data As Double(,))
        ' Only the code is bound as a parameter. The table name comes from the test's own
        ' constants.
        Dim rows = Db.Query("select * from " & table & " where code=@p0 and gubun='G' and ptype='P'", code).Rows
        Assert.Equal(1, rows.Count)
        For i = 0 To 4
            For j = 0 To names.Length - 1
                ' Indexing names gives a single character, so "xyz"(1) = "y" leads to column r2_y
                ' for i = 2.
                Assert.Equal(data(i, j), CDbl(rows(0)("r" & i & "_" & names(j))))
            Next
        Next
    End Sub

    <Fact>
    Public Sub SaveSequenceStoresEachValueInItsColumnAndReplacesEarlierRows()
        Module1.connStrUser = Db.ConnectionString
        ' The apostrophe in the code checks that a quote inside a value does not break any of the
        ' saves.
        Dim code = Db.Unique("O'Neil-")
        Dim rdata() As Double = Nothing
        Dim xyz As Double(,) = Nothing, lab As Double(,) = Nothing, rgb As Double(,) = Nothing, ch As Double(,) = Nothing
        ' There are two rounds, with offsets 0 and 1000. The second must replace the first, so
        ' each table has one row holding the 1000-offset values.
        For Each offset In {0.0, 1000.0}
            rdata = Reflectances(offset)
            xyz = Values(offset, 3) : lab = Values(offset + 100, 3) : rgb = Values(offset + 200, 3) : ch = Values(offset + 300, 2)
            RealColorDBFunc.RdataInsert(rdata, "metallic", code, "P", "G")
            RealColorDBFunc.XyzInsert(xyz, code, "P", "G")
            RealColorDBFunc.LabInsert(lab, code, "P", "G")
            RealColorDBFunc.RgbInsert(rgb, code, "P", "G")
            RealColorDBFunc.ChInsert(ch, code, "P", "G")
            RealColorDBFunc.FiInsert(offset + 7.5, "cbsfc", code, "P", "G")
        Next

        Dim rows = Db.Query("select * from SOLRELIO_AUTO_REALCOLOR_RDATA_TBL where code=@p0", code).Rows
        Assert.Equal(1, rows.Count)
        Assert.Equal("metallic", rows(0)("remark"))
        ' This spot-checks the index mapping traced in AssertReflectances before the full
        ' comparison.
        Assert.Equal(rdata(12), CDbl(rows(0)("r1_42")))
        AssertReflectances(rows(0), rdata)
        AssertValues("SOLRELIO_AUTO_REALCOLOR_XYZ_TBL", code, "xyz", xyz)
        AssertValues("SOLRELIO_AUTO_REALCOLOR_LAB_TBL", code, "lab", lab)
        AssertValues("SOLRELIO_AUTO_REALCOLOR_RGB_TBL", code, "rgb", rgb)
        AssertValues("SOLRELIO_AUTO_REALCOLOR_CH_TBL", code, "ch", ch)
        rows = Db.Query("select * from SOLRELIO_AUTO_REALCOLOR_FI_TBL where code=@p0 and gubun='G' and ptype='P'", code).Rows
        Assert.Equal(1, rows.Count)
        ' The value 1000 + 7.5 comes from the second round, which proves FiInsert replaced the
        ' first row.
        Assert.Equal(1007.5, CDbl(rows(0)("fi")))
        Assert.Equal("cbsfc", rows(0)("cbsfc"))
    End Sub

    <Fact>
    Public Sub FailedSaveKeepsEarlierRowsAndClosesTheConnection()
        Module1.connStrUser = Db.ConnectionString
        Dim code = Db.Unique("keep-")
        Dim rdata = Reflectances(0)
        Dim xyz = Values(0, 3)
        RealColorDBFunc.RdataInsert(rdata, "metallic", code, "P", "G")
        RealColorDBFunc.XyzInsert(xyz, code, "P", "G")
        RealColorDBFunc.FiInsert(7.5, "cbsfc", code, "P", "G")

        ' An Object array lets one element be a non-number. The empty string at index 80 must
        ' raise ArgumentException, and the earlier row must survive.
        Dim bad(155) As Object
        Array.Copy(Reflectances(1000), bad, 156)
        bad(80) = ""
        Assert.Throws(Of ArgumentException)(Sub() RealColorDBFunc.RdataInsert(bad, "metallic", code, "P", "G"))
        Dim rows = Db.Query("select * from SOLRELIO_AUTO_REALCOLOR_RDATA_TBL where code=@p0", code).Rows
        Assert.Equal(1, rows.Count)
        AssertReflectances(rows(0), rdata)

        Dim badXyz(4, 2) As Object
        badXyz(2, 1) = "abc"
        RealColorDBFunc.RdataInsert(rdata, "metallic", code, "P", "G")
        Assert.Throws(Of ArgumentException)(Sub() RealColorDBFunc.XyzInsert(badXyz, code, "P", "G"))
        AssertValues("SOLRELIO_AUTO_REALCOLOR_XYZ_TBL", code, "xyz", xyz)

        RealColorDBFunc.RdataInsert(rdata, "metallic", code, "P", "G")
        Assert.Throws(Of ArgumentException)(Sub() RealColorDBFunc.FiInsert("abc", "cbsfc", code, "P", "G"))
        ' The failed FiInsert left the stored fi at 7.5.
        Assert.Equal(7.5, CDbl(Db.Query("select fi from SOLRELIO_AUTO_REALCOLOR_FI_TBL where code=@p0", code).Rows(0)(0)))
        RealColorDBFunc.RdataInsert(rdata, "metallic", code, "P", "G")
        ' These last saves confirm that the connection was closed after the FiInsert failure too.
        RealColorDBFunc.FiInsert(7.5, "cbsfc", code, "P", "G")
    End Sub

    <Fact>
    Public Sub CcmSampleIsStoredUnderUserAndRenamedByIdx()
        Module1.connStrCCM = Db.ConnectionString
        ' A unique user means the sample table has exactly one row for this test's query.
        Module1.wk_UserID = Db.Unique("user-")
        Dim rdata = Reflectances(0)
        RealColorDBFunc.RdataCCMInsert(rdata)

        Dim rows = Db.Query("select * from SOLRELIO_AUTO_SAMPLE_MASTER where wk_UserID=@p0", Module1.wk_UserID).Rows
        Assert.Equal(1, rows.Count)
        AssertReflectances(rows(0), rdata)
        ' The sample is renamed by its idx, and the quotes in the new name must be stored exactly
        ' as given.
        RealColorDBFunc.s_NameCCMUpdate("Renamed 'sample'", rows(0)("idx"))
        Assert.Equal("Renamed 'sample'", Db.Query("select s_name from SOLRELIO_AUTO_SAMPLE_MASTER where idx=@p0", rows(0)("idx")).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub FailedCcmCallsCloseTheConnection()
        Module1.connStrCCM = Db.ConnectionString
        Module1.wk_UserID = Db.Unique("user-")
        Dim bad(155) As Object
        bad(80) = "abc"
        ' Index 80 holds "abc" and the other elements are Nothing. Both this call and the next,
        ' whose idx is not a number, must fail with ArgumentException.
        Assert.Throws(Of ArgumentException)(Sub() RealColorDBFunc.RdataCCMInsert(bad))
        Assert.Throws(Of ArgumentException)(Sub() RealColorDBFunc.s_NameCCMUpdate("name", "abc"))
        RealColorDBFunc.RdataCCMInsert(Reflectances(0))
        ' One row shows that the failed insert stored nothing and that the later insert could
        ' still open the connection.
        Assert.Equal(1, Db.Query("select * from SOLRELIO_AUTO_SAMPLE_MASTER where wk_UserID=@p0", Module1.wk_UserID).Rows.Count)
    End Sub

    <Fact>
    Public Sub EmptyOrNonNumericReflectanceThrowsArgumentException()
        Dim rdata(155) As String
        For k = 1 To 155
            rdata(k) = "0.5"
        Next
        ' Empty and non-numeric strings must both raise exactly ArgumentException, not some other
        ' exception type.
        rdata(80) = ""
        Assert.Throws(Of ArgumentException)(Sub() RealColorDBFunc.RdataTempInsert(rdata))
        rdata(80) = "abc"
        Assert.Throws(Of ArgumentException)(Sub() RealColorDBFunc.RdataTempInsert(rdata))
    End Sub

    <Fact>
    Public Sub SetDbValTrimsAndDoublesQuotes()
        ' Outer spaces are trimmed and each single quote is doubled.
        Assert.Equal("O''Neil", RealColorDBFunc.setDbVal("  O'Neil "))
    End Sub
End Class
