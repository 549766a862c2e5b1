' A calling program of the library: it logs in, reads a formula's header, saves one measured
' colour and sends it on. MariaDB (bash db/start.sh) and the web-service stand-in must be running.
Imports ColorBankFormula
Imports ColorBankFormula.QUASAZO_WebMethod

Module Program
    Sub Main()
        Module1.connStrUser = "Server=127.0.0.1;Port=3306;Database=colorbank;User ID=colorbank;Password=colorbank"
        Module1.connStrCCM = Module1.connStrUser
        ' RdataCCMInsert files its row under wk_UserID, and RdataTempInsert files its row under
        ' the IDTEXT setting. The tests look rows up by these values.
        Module1.wk_UserID = "demo"
        QUASAZO_WebMethod.My.MySettings.Default.IDTEXT = "demo"

        Dim service As New QUASAZO_SERVICE()
        Show("getLogin", service.getLogin("USER", "ID", "demo", "secret").Tables(0))
        Show("getColorMixHeaderData", service.getColorMixHeaderData("F-1001", "P1"))

        ' Without this event, Main could return before the asynchronous reply arrives. If no reply
        ' comes, WaitOne gives up after 10 seconds and Main carries on.
        Dim done As New Threading.ManualResetEvent(False)
        ' The handler is attached before getGradientColorAsync starts, so the Completed event
        ' cannot fire before anything is listening for it.
        AddHandler service.getGradientColorCompleted,
            Sub(sender, e)
                Show("getGradientColorAsync (userState " & CStr(e.UserState) & ")", e.Result)
                done.Set()
            End Sub
        service.getGradientColorAsync("F-1001", "P1", "gradient")
        done.WaitOne(10000)

        ' One measurement: 31 wavelengths x 5 angles of reflectance, rdata(1) .. rdata(155).
        Dim rdata(155) As Double
        ' Index 0 stays unused. rdata(k) = 20 + k/10, so rdata(1) is 20.1 and rdata(155) is 35.5.
        For k = 1 To 155
            rdata(k) = 20 + k / 10
        Next
        ' Each array is indexed by (angle 0..4, component), so ch holds two components per angle.
        Dim xyz(4, 2), lab(4, 2), rgb(4, 2), ch(4, 1) As Double
        For angle = 0 To 4
            xyz(angle, 0) = 30 + angle : xyz(angle, 1) = 32 + angle : xyz(angle, 2) = 28 + angle
            lab(angle, 0) = 60 - angle : lab(angle, 1) = 5.5 : lab(angle, 2) = -3.25
            rgb(angle, 0) = 180 : rgb(angle, 1) = 120 + angle : rgb(angle, 2) = 90
            ch(angle, 0) = 6.4 : ch(angle, 1) = 329.4
        Next
        ' The arguments after rdata are the remark, code, ptype and gubun, as the tests read them
        ' back. The tests show that saving again under the same keys replaces the rows, so running
        ' Main twice does not duplicate them.
        RealColorDBFunc.RdataInsert(rdata, "N", "F-1001", "P1", "STD")
        RealColorDBFunc.XyzInsert(xyz, "F-1001", "P1", "STD")
        RealColorDBFunc.LabInsert(lab, "F-1001", "P1", "STD")
        RealColorDBFunc.RgbInsert(rgb, "F-1001", "P1", "STD")
        RealColorDBFunc.ChInsert(ch, "F-1001", "P1", "STD")
        RealColorDBFunc.FiInsert(1.2, "CB-7", "F-1001", "P1", "STD")
        Console.WriteLine("Saved measured colour F-1001 (rdata, XYZ, LAB, RGB, CH, FI).")
        ' The row ends up in SOLRELIO_AUTO_REALCOLOR_RDATA_TEMP_TBL, keyed by the IDTEXT setting
        ' and this machine's MAC address.
        RealColorDBFunc.RdataTempInsert(rdata)
        Console.WriteLine("RdataTempInsert sent the measurement for user " & QUASAZO_WebMethod.My.MySettings.Default.IDTEXT & ".")
        RealColorDBFunc.RdataCCMInsert(rdata)
        Console.WriteLine("RdataCCMInsert stored a CCM sample for " & Module1.wk_UserID & ".")
    End Sub

    ''' <summary>
    ''' Only the first row is printed, and a table with no rows throws at Rows(0).
    ''' </summary>
    Private Sub Show(ByVal name As String, ByVal table As DataTable)
        Console.WriteLine(name & ": " & table.TableName)
        For Each column As DataColumn In table.Columns
            Console.WriteLine("  " & column.ColumnName & " = " & CStr(table.Rows(0)(column)))
        Next
    End Sub
End Module
