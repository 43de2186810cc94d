Imports System.Configuration
Imports System.Net
Imports System.Net.Http
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The data each test starts from, in the stores 9001 (sending) and 9002 (receiving): Transfer-In 7
''' of 1 December 2026 with two lines under prefix QA, one under QB and one numeric barcode.
''' </summary>
Public Module TestData

    ''' <summary>
    ''' Opens a connection using the "Transaction" connection string and returns it already open, so
    ''' the caller owns it and must dispose it.
    ''' </summary>
    Public Function OpenConnection() As NpgsqlConnection
        Dim con As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Transaction").ConnectionString)
        con.Open()
        Return con
    End Function

    Public Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con As NpgsqlConnection = OpenConnection(), cmd As New NpgsqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Deletes every row the tests create under store codes from 9000, option group 900 and the
    ''' four seeded barcodes, then inserts the same rows again, so each test starts from identical
    ''' data whatever earlier tests changed.
    ''' </summary>
    Public Sub Reset()
        Exec("DELETE FROM TransferInDetail WHERE StoreCode >= 9000; DELETE FROM TransferIn WHERE StoreCode >= 9000;" &
             " DELETE FROM Option4Store WHERE StoreCode >= 9000; DELETE FROM OptionParameter WHERE OptionGroupID = 900;" &
             " DELETE FROM Product WHERE BarCodeNo IN ('QA001', 'QA002', 'QB001', '90001'); DELETE FROM Store WHERE StoreCode >= 9000;" &
             " INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, CityName, Pincode, LandLine, TINNumber, DLNumber, Precision) VALUES" &
             " (9001, 'Central Warehouse', 'Kidz Corner', '12 Mill Road', 'Block A', 'Kochi', '682001', '0471-555123', 'TIN111', 'DL111', 2)," &
             " (9002, 'MG Road Store', '', '5 MG Road', '', '', '695001', '', '', '', 2);" &
             " INSERT INTO Product (BarCodeNo, ProductName, Style, PurchaseUnit, MRP) VALUES ('QA001', 'Frock', 'S1', 12, 120), ('QA002', 'Shirt', 'S2', 12, 240)," &
             " ('QB001', 'Cap', 'S3', 12, 60), ('90001', 'Socks', 'S4', 12, 30);")
        ' The transfer header is inserted before its four detail lines, which refer to receiving
        ' store 9002 and number 7.
        AddTransferIn(7, 0, "Handle with care")
        Exec("INSERT INTO TransferInDetail VALUES (9002, 7, 1, 'QA001', 2, 100.50), (9002, 7, 2, 'QA002', 3, 50), (9002, 7, 3, 'QB001', 6, 30), (9002, 7, 4, '90001', 12, 30)")
    End Sub

    Public Sub AddTransferIn(ByVal number As Integer, ByVal validity As Integer, ByVal remarks As String)
        ' The values are positional: receiving store 9002, number @p0, sending store 9001, the
        ' fixed date, then @p1 and @p2. For example, AddTransferIn(7, 0, "Handle with care") binds
        ' 7, 0 and that text.
        Exec("INSERT INTO TransferIn VALUES (9002, @p0, 9001, '2026-12-01', @p1, @p2)", number, validity, remarks)
    End Sub

    ''' <summary>A client of the site that .ci/run starts, signed in through the sign-in stand-in unless told not to be.</summary>
    Public Function SiteClient(Optional ByVal signIn As Boolean = True) As HttpClient
        ' The cookie container keeps the session cookie set at sign-in, so later requests from
        ' this client stay signed in.
        Dim client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()}) With {
            .BaseAddress = New Uri(ConfigurationManager.AppSettings("SiteUrl"))}
        ' Blocks on the request, and a failed sign-in throws here instead of surfacing later in
        ' the test.
        If signIn Then client.GetAsync("SignIn.axd?UserName=tester").Result.EnsureSuccessStatusCode()
        Return client
    End Function

    Public Function GetHeaderCopy(ByVal client As HttpClient, ByVal number As Integer) As String
        ' Fixes the query to the seeded stores and date, so only the number varies, and blocks
        ' until the page's HTML arrives as a string.
        Return client.GetStringAsync("ValledexHeader4TIPrint.aspx?BillDate=2026-12-01&BillNumber=" & number &
                                     "&TransferInSeries=TI&StoreCode=9002&FromStore=9001&PrintType=1&Type=Transfer%20In%20Copy").Result
    End Function

End Module
