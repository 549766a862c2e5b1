' Saves measured color data for one mix code into a set of database tables. For each code, gubun
' and ptype it deletes the earlier row and then inserts a new one. Each statement is built as
' text: SqlText or setDbVal doubles single quotes, and SqlNum writes each number in invariant
' round-trip form. RdataInsert through FiInsert run on the user connection string, while
' RdataCCMInsert and s_NameCCMUpdate open and close the same conn on the CCM string.
' RdataTempInsert does not use conn and sends its insert through the web service.
Imports ColorBankFormula.QUASAZO_WebMethod
Namespace Global.ColorBankFormula
Public Module RealColorDBFunc
    ''' <summary>
    ''' This one connection is shared by every routine here. RdataInsert opens it, then XyzInsert,
    ''' LabInsert, RgbInsert and ChInsert use it without opening it, and FiInsert closes it. So
    ''' RdataInsert must run first and FiInsert last, or Execute runs on a closed connection. A
    ''' routine that fails closes it too.
    ''' </summary>
    Private conn As New ADODB.Connection()

    ''' <summary>
    ''' rdata is read from index 1 to 155, metallic goes into the remark column, and seq is always
    ''' 1. imixcode passes through setDbVal, so it is trimmed here, while the later tables in the
    ''' sequence receive it through SqlText without trimming.
    ''' </summary>
    Public Sub RdataInsert(rdata, metallic, imixcode, itype, gubun)
        ' Open sits outside the Try, so if it fails the Catch does not run and nothing is closed.
        ' Opening while the connection is already open also fails, which happens if RdataCCMInsert
        ' or s_NameCCMUpdate is still running.
        conn.Open(connStrUser)
        Try
            ' The earlier record for this code, gubun and ptype is removed once every new value has
            ' been checked. The delete is not in a transaction with the insert, so if the database
            ' refuses the insert the old row stays deleted.
            Dim sql = " delete from SOLRELIO_AUTO_REALCOLOR_RDATA_TBL "
            sql = sql & " where code='" & setDbVal(imixcode) & "' and gubun='" & SqlText(gubun) & "' and ptype='" & SqlText(itype) & "'"
            Dim deleteSql = sql
            sql = "insert into SOLRELIO_AUTO_REALCOLOR_RDATA_TBL ( code, gubun, seq, ptype, "
            sql = sql & " r0_40,r0_41,r0_42,r0_43,r0_44,r0_45,r0_46,r0_47,r0_48,r0_49,r0_50,r0_51,r0_52,r0_53,r0_54,r0_55, "
            sql = sql & " r0_56,r0_57,r0_58,r0_59,r0_60,r0_61,r0_62,r0_63,r0_64,r0_65,r0_66,r0_67,r0_68,r0_69,r0_70, "
            sql = sql & " r1_40,r1_41,r1_42,r1_43,r1_44,r1_45,r1_46,r1_47,r1_48,r1_49,r1_50,r1_51,r1_52,r1_53,r1_54,r1_55, "
            sql = sql & " r1_56,r1_57,r1_58,r1_59,r1_60,r1_61,r1_62,r1_63,r1_64,r1_65,r1_66,r1_67,r1_68,r1_69,r1_70, "
            sql = sql & " r2_40,r2_41,r2_42,r2_43,r2_44,r2_45,r2_46,r2_47,r2_48,r2_49,r2_50,r2_51,r2_52,r2_53,r2_54,r2_55, "
            sql = sql & " r2_56,r2_57,r2_58,r2_59,r2_60,r2_61,r2_62,r2_63,r2_64,r2_65,r2_66,r2_67,r2_68,r2_69,r2_70, "
            sql = sql & " r3_40,r3_41,r3_42,r3_43,r3_44,r3_45,r3_46,r3_47,r3_48,r3_49,r3_50,r3_51,r3_52,r3_53,r3_54,r3_55, "
            sql = sql & " r3_56,r3_57,r3_58,r3_59,r3_60,r3_61,r3_62,r3_63,r3_64,r3_65,r3_66,r3_67,r3_68,r3_69,r3_70, "
            sql = sql & " r4_40,r4_41,r4_42,r4_43,r4_44,r4_45,r4_46,r4_47,r4_48,r4_49,r4_50,r4_51,r4_52,r4_53,r4_54,r4_55, "
            sql = sql & " r4_56,r4_57,r4_58,r4_59,r4_60,r4_61,r4_62,r4_63,r4_64,r4_65,r4_66,r4_67,r4_68,r4_69,r4_70, remark, workdate ) "
            sql = sql & " values ("
            sql = sql & " '" & setDbVal(imixcode) & "', '" & SqlText(gubun) & "', 1, '" & SqlText(itype) & "', "
            ' The column list runs r0_40..r0_70, then r1, and so on, but rdata is interleaved five
            ' values per column suffix, so rk_n takes rdata(5*(n-40)+k+1). For example, r2_41
            ' takes rdata(8) and r4_70 takes rdata(155).
            For j = 0 To 4
                For i = 0 To 155 - 1 Step 5
                    sql = sql & SqlNum(rdata(i + j + 1)) & ","
                Next
            Next
            ' now() is evaluated by the database, not by the client clock.
            sql = sql & "'" & SqlText(metallic) & "', now() ) "
            conn.Execute(deleteSql) : ' 실행
            conn.Execute(sql)
        Catch
            ' Any failure closes the shared connection before rethrowing, so the caller has to
            ' restart from RdataInsert; the later steps would otherwise run on a closed
            ' connection.
            conn.Close()
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' dataArr must be two-dimensional and is flattened row by row, so a 2 by 3 array gives a(0,0),
    ''' a(0,1), a(0,2), a(1,0), a(1,1), a(1,2). The VALUES list names no columns, so values land by
    ''' position after code, itype, gubun and 1. The element count must therefore match the table's
    ''' remaining columns before now().
    ''' </summary>
    Public Sub XyzInsert(dataArr, imixcode, itype, gubun)
        Try
            Dim sql = " delete from SOLRELIO_AUTO_REALCOLOR_XYZ_TBL "
            sql = sql & " where code='" & SqlText(imixcode) & "' and gubun='" & SqlText(gubun) & "' and ptype='" & SqlText(itype) & "'"
            Dim deleteSql = sql

            sql = " INSERT INTO SOLRELIO_AUTO_REALCOLOR_XYZ_TBL VALUES( "
            sql = sql & " '" & SqlText(imixcode) & "', '" & SqlText(itype) & "', '" & SqlText(gubun) & "', 1, "
            For i = 0 To UBound(dataArr, 1)
                For j = 0 To UBound(dataArr, 2)
                    sql = sql & " " & SqlNum(dataArr(i, j)) & ", "
                Next
            Next
            sql = sql & " now() ) "
            conn.Execute(deleteSql) : ' 실행
            conn.Execute(sql) : ' 실행
        Catch
            ' Closing here on failure leaves the connection shut for LabInsert, RgbInsert,
            ' ChInsert and FiInsert.
            conn.Close()
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same delete-then-insert and row-by-row flattening as XyzInsert against the Lab
    ''' table. It relies on the connection RdataInsert left open and closes it only on failure.
    ''' </summary>
    Public Sub LabInsert(dataArr, imixcode, itype, gubun)
        Try
            Dim sql = " delete from SOLRELIO_AUTO_REALCOLOR_LAB_TBL "
            sql = sql & " where code='" & SqlText(imixcode) & "' and gubun='" & SqlText(gubun) & "' and ptype='" & SqlText(itype) & "'"
            Dim deleteSql = sql

            sql = " INSERT INTO SOLRELIO_AUTO_REALCOLOR_LAB_TBL VALUES( "
            sql = sql & " '" & SqlText(imixcode) & "', '" & SqlText(itype) & "', '" & SqlText(gubun) & "', 1, "
            For i = 0 To UBound(dataArr, 1)
                For j = 0 To UBound(dataArr, 2)
                    sql = sql & " " & SqlNum(dataArr(i, j)) & ", "
                Next
            Next
            sql = sql & " now() ) "
            conn.Execute(deleteSql) : ' 실행
            conn.Execute(sql) : ' 실행
        Catch
            conn.Close()
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as XyzInsert for the RGB table; its array shape must match that table's columns
    ''' by position.
    ''' </summary>
    Public Sub RgbInsert(dataArr, imixcode, itype, gubun)
        Try
            Dim sql = " delete from SOLRELIO_AUTO_REALCOLOR_RGB_TBL "
            sql = sql & " where code='" & SqlText(imixcode) & "' and gubun='" & SqlText(gubun) & "' and ptype='" & SqlText(itype) & "'"
            Dim deleteSql = sql

            sql = " INSERT INTO SOLRELIO_AUTO_REALCOLOR_RGB_TBL VALUES( "
            sql = sql & " '" & SqlText(imixcode) & "', '" & SqlText(itype) & "', '" & SqlText(gubun) & "', 1, "
            For i = 0 To UBound(dataArr, 1)
                For j = 0 To UBound(dataArr, 2)
                    sql = sql & " " & SqlNum(dataArr(i, j)) & ", "
                Next
            Next
            sql = sql & " now() ) "
            conn.Execute(deleteSql) : ' 실행
            conn.Execute(sql) : ' 실행
        Catch
            conn.Close()
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as XyzInsert for the CH table, still on the open shared connection.
    ''' </summary>
    Public Sub ChInsert(dataArr, imixcode, itype, gubun)
        Try
            Dim sql = " delete from SOLRELIO_AUTO_REALCOLOR_CH_TBL "
            sql = sql & " where code='" & SqlText(imixcode) & "' and gubun='" & SqlText(gubun) & "' and ptype='" & SqlText(itype) & "'"
            Dim deleteSql = sql

            sql = " INSERT INTO SOLRELIO_AUTO_REALCOLOR_CH_TBL VALUES( "
            sql = sql & " '" & SqlText(imixcode) & "', '" & SqlText(itype) & "', '" & SqlText(gubun) & "', 1, "
            For i = 0 To UBound(dataArr, 1)
                For j = 0 To UBound(dataArr, 2)
                    sql = sql & " " & SqlNum(dataArr(i, j)) & ", "
                Next
            Next
            sql = sql & " now() ) "
            conn.Execute(deleteSql) : ' 실행
            conn.Execute(sql) : ' 실행
        Catch
            conn.Close()
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Stores one number fi and one text cbsfc instead of an array. A non-numeric fi string makes
    ''' SqlNum throw before either statement runs, and the Finally still closes the connection.
    ''' </summary>
    Public Sub FiInsert(fi, cbsfc, imixcode, itype, gubun)
        Try
            Dim sql = " delete from SOLRELIO_AUTO_REALCOLOR_FI_TBL "
            sql = sql & " where code='" & SqlText(imixcode) & "' and gubun='" & SqlText(gubun) & "' and ptype='" & SqlText(itype) & "'"
            Dim deleteSql = sql

            sql = " INSERT INTO SOLRELIO_AUTO_REALCOLOR_FI_TBL VALUES( "
            sql = sql & " '" & SqlText(imixcode) & "', '" & SqlText(itype) & "', '" & SqlText(gubun) & "', 1, "
            sql = sql & " " & SqlNum(fi) & ", '" & SqlText(cbsfc) & "', "
            sql = sql & " now() ) "

            conn.Execute(deleteSql) : ' 실행
            conn.Execute(sql) : ' 실행
        Finally
            ' This closes the connection that RdataInsert opened, also when the save fails, so
            ' FiInsert has to be the last call in the save sequence.
            conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' These columns are listed suffix first (r0_40, r1_40 … r4_40, r0_41 …), which matches rdata's
    ''' interleaved order, so rdata(1) to rdata(155) go in straight. This gives the same mapping as
    ''' RdataInsert.
    ''' </summary>
    Public Sub RdataTempInsert(rdata)
        Dim sql = "insert into SOLRELIO_AUTO_REALCOLOR_RDATA_TEMP_TBL("
        sql = sql & " r0_40, r1_40, r2_40, r3_40, r4_40, "
        sql = sql & " r0_41, r1_41, r2_41, r3_41, r4_41, "
        sql = sql & " r0_42, r1_42, r2_42, r3_42, r4_42, "
        sql = sql & " r0_43, r1_43, r2_43, r3_43, r4_43, "
        sql = sql & " r0_44, r1_44, r2_44, r3_44, r4_44, "
        sql = sql & " r0_45, r1_45, r2_45, r3_45, r4_45, "
        sql = sql & " r0_46, r1_46, r2_46, r3_46, r4_46, "
        sql = sql & " r0_47, r1_47, r2_47, r3_47, r4_47, "
        sql = sql & " r0_48, r1_48, r2_48, r3_48, r4_48, "
        sql = sql & " r0_49, r1_49, r2_49, r3_49, r4_49, "
        sql = sql & " r0_50, r1_50, r2_50, r3_50, r4_50, "
        sql = sql & " r0_51, r1_51, r2_51, r3_51, r4_51, "
        sql = sql & " r0_52, r1_52, r2_52, r3_52, r4_52, "
        sql = sql & " r0_53, r1_53, r2_53, r3_53, r4_53, "
        sql = sql & " r0_54, r1_54, r2_54, r3_54, r4_54, "
        sql = sql & " r0_55, r1_55, r2_55, r3_55, r4_55, "
        sql = sql & " r0_56, r1_56, r2_56, r3_56, r4_56, "
        sql = sql & " r0_57, r1_57, r2_57, r3_57, r4_57, "
        sql = sql & " r0_58, r1_58, r2_58, r3_58, r4_58, "
        sql = sql & " r0_59, r1_59, r2_59, r3_59, r4_59, "
        sql = sql & " r0_60, r1_60, r2_60, r3_60, r4_60, "
        sql = sql & " r0_61, r1_61, r2_61, r3_61, r4_61, "
        sql = sql & " r0_62, r1_62, r2_62, r3_62, r4_62, "
        sql = sql & " r0_63, r1_63, r2_63, r3_63, r4_63, "
        sql = sql & " r0_64, r1_64, r2_64, r3_64, r4_64, "
        sql = sql & " r0_65, r1_65, r2_65, r3_65, r4_65, "
        sql = sql & " r0_66, r1_66, r2_66, r3_66, r4_66, "
        sql = sql & " r0_67, r1_67, r2_67, r3_67, r4_67, "
        sql = sql & " r0_68, r1_68, r2_68, r3_68, r4_68, "
        sql = sql & " r0_69, r1_69, r2_69, r3_69, r4_69, "
        sql = sql & " r0_70, r1_70, r2_70, r3_70, r4_70, "
        sql = sql & " userid, r_mac, workdate ) "
        sql = sql & " values ("
        For i = 1 To 155
            sql = sql & SqlNum(rdata(i)) & ","
        Next
        ' userid comes from the application settings and r_mac from getMacAddress. workdate is the
        ' client clock formatted yyyy-MM-dd HH:mm:ss, unlike the database now() used by the other
        ' tables.
        sql = sql & " '" & SqlText(My.Settings.IDTEXT.ToString()) & "', '" & SqlText(getMacAddress().ToString()) & "', '" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "') "

        ' The statement is sent through the web service's queryExceRow rather than conn, so this
        ' call does not depend on whether the save sequence has the connection open.
        Dim service As New QUASAZO_WebMethod.QUASAZO_SERVICE()
        Call service.queryExceRow(sql)


    End Sub

    ''' <summary>
    ''' Opens conn with connStrCCM, so it cannot run while RdataInsert's sequence holds the
    ''' connection open. s_name is filled with the current timestamp text, and s_NameCCMUpdate can
    ''' later replace it by idx.
    ''' </summary>
    Public Sub RdataCCMInsert(rdata)
        conn.Open(connStrCCM)
        Try
            Dim sql = "insert into SOLRELIO_AUTO_SAMPLE_MASTER( wk_UserID, s_name, "
            sql = sql & " r0_40, r1_40, r2_40, r3_40, r4_40, "
            sql = sql & " r0_41, r1_41, r2_41, r3_41, r4_41, "
            sql = sql & " r0_42, r1_42, r2_42, r3_42, r4_42, "
            sql = sql & " r0_43, r1_43, r2_43, r3_43, r4_43, "
            sql = sql & " r0_44, r1_44, r2_44, r3_44, r4_44, "
            sql = sql & " r0_45, r1_45, r2_45, r3_45, r4_45, "
            sql = sql & " r0_46, r1_46, r2_46, r3_46, r4_46, "
            sql = sql & " r0_47, r1_47, r2_47, r3_47, r4_47, "
            sql = sql & " r0_48, r1_48, r2_48, r3_48, r4_48, "
            sql = sql & " r0_49, r1_49, r2_49, r3_49, r4_49, "
            sql = sql & " r0_50, r1_50, r2_50, r3_50, r4_50, "
            sql = sql & " r0_51, r1_51, r2_51, r3_51, r4_51, "
            sql = sql & " r0_52, r1_52, r2_52, r3_52, r4_52, "
            sql = sql & " r0_53, r1_53, r2_53, r3_53, r4_53, "
            sql = sql & " r0_54, r1_54, r2_54, r3_54, r4_54, "
            sql = sql & " r0_55, r1_55, r2_55, r3_55, r4_55, "
            sql = sql & " r0_56, r1_56, r2_56, r3_56, r4_56, "
            sql = sql & " r0_57, r1_57, r2_57, r3_57, r4_57, "
            sql = sql & " r0_58, r1_58, r2_58, r3_58, r4_58, "
            sql = sql & " r0_59, r1_59, r2_59, r3_59, r4_59, "
            sql = sql & " r0_60, r1_60, r2_60, r3_60, r4_60, "
            sql = sql & " r0_61, r1_61, r2_61, r3_61, r4_61, "
            sql = sql & " r0_62, r1_62, r2_62, r3_62, r4_62, "
            sql = sql & " r0_63, r1_63, r2_63, r3_63, r4_63, "
            sql = sql & " r0_64, r1_64, r2_64, r3_64, r4_64, "
            sql = sql & " r0_65, r1_65, r2_65, r3_65, r4_65, "
            sql = sql & " r0_66, r1_66, r2_66, r3_66, r4_66, "
            sql = sql & " r0_67, r1_67, r2_67, r3_67, r4_67, "
            sql = sql & " r0_68, r1_68, r2_68, r3_68, r4_68, "
            sql = sql & " r0_69, r1_69, r2_69, r3_69, r4_69, "
            sql = sql & " r0_70, r1_70, r2_70, r3_70, r4_70, "
            sql = sql & " regDate ) "
            sql = sql & " values ("
            ' DateTime.Now is read once for s_name and again for regDate, so the two texts can
            ' differ if the second changes while the values are appended.
            sql = sql & " '" & SqlText(Module1.wk_UserID) & "', '" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "', "
            For i = 1 To 155
                sql = sql & SqlNum(rdata(i)) & ","
            Next
            sql = sql & "'" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "') "

            conn.Execute(sql) : ' 실행
        Finally
            ' Closes the connection whether or not Execute succeeds. A failed Open, being outside
            ' the Try, never reaches this.
            conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' idx goes through SqlNum inside the Try, so a non-numeric string throws before Execute and
    ''' the Finally still closes the connection.
    ''' </summary>
    Public Sub s_NameCCMUpdate(s_name, idx)
        conn.Open(connStrCCM)
        Try
            Dim sql = "UPDATE SOLRELIO_AUTO_SAMPLE_MASTER Set s_name = '" & SqlText(s_name) & "' WHERE idx = " & SqlNum(idx)

            conn.Execute(sql) : ' 실행
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Trims surrounding spaces and doubles each single quote, so " ab'c " becomes "ab''c". The
    ''' result is returned as Object because the function declares no type.
    ''' </summary>
    Public Function setDbVal(val)
        val = Trim(val)
        val = Replace(val, "'", "''")
        setDbVal = val
    End Function

    ''' <summary>
    ''' Concatenating with "" turns Nothing into an empty string before quotes are doubled, so a
    ''' String always comes back. It is meant to sit between single quotes in the statement.
    ''' </summary>
    Private Function SqlText(val) As String
        Return Replace(val & "", "'", "''")
    End Function

    Private Function SqlNum(val) As String
        Dim d As Double
        If TypeOf val Is String Then
            If Not Double.TryParse(CStr(val), System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.CurrentCulture, d) AndAlso
               Not Double.TryParse(CStr(val), System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, d) Then
                Throw New ArgumentException("숫자 형식이 아닌 값입니다.")
            End If
        Else
            d = Convert.ToDouble(val, System.Globalization.CultureInfo.InvariantCulture)
        End If
        ' The "R" format with invariant culture always writes a period as the decimal point and
        ' keeps enough digits to parse back to the same Double; for example, "1e3" comes out as
        ' 1000.
        Return d.ToString("R", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Returns the first network interface's physical address as hex text with no separators. When
    ''' that text is blank, it returns the second interface's address instead.
    ''' </summary>
    Public Function getMacAddress()

        Dim interfaces As System.Net.NetworkInformation.NetworkInterface() = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()

        Dim mac As String

        If interfaces(0).GetPhysicalAddress().ToString().Trim() <> "" Then
            mac = interfaces(0).GetPhysicalAddress().ToString()
        Else
            mac = interfaces(1).GetPhysicalAddress().ToString()
        End If


        getMacAddress = mac
    End Function


End Module
End Namespace
