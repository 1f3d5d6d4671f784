'''<summary>
'''Adds two licence records, finds one by ID, and saves and reloads them as XML.
'''Usage: DriverLicenseExample.exe FILE.xml
'''</summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        ' Exactly one argument, the XML file path, is required; any other count prints the usage
        ' line and returns exit code 1 without touching the file.
        If (args.Length <> 1) Then
            Console.Error.WriteLine("Usage: DriverLicenseExample.exe FILE.xml")
            Return 1
        End If
        Dim path As String = args(0)

        Dim ds As dlms1DataSet = New dlms1DataSet()
        ' The 25 values follow the column order after ID, and ID is not passed because the table
        ' assigns it: the first added row gets -1 and the second -2.
        ds.dlms.AdddlmsRow(1001, 501, "Asha Shrestha", New Date(2024, 3, 1), New Date(2029, 2, 28), 7001, 28, "O+", "Ram Shrestha",
                           "Bagmati", "Kathmandu", "Kathmandu Metro", 10, "Baneshwor", "Baneshwor", "9841000001", "Engineer",
                           "Bachelor", 12345, "Kathmandu", 900001, "B", "Sita", "Transport Office", "Lalitpur")
        ds.dlms.AdddlmsRow(1002, 502, "Bikash Thapa", New Date(2025, 6, 15), New Date(2030, 6, 14), 7002, 35, "A+", "Hari Thapa",
                           "Gandaki", "Kaski", "Pokhara Metro", 4, "Lakeside", "Lakeside", "9856000002", "Driver",
                           "Intermediate", 23456, "Kaski", 900002, "C", "Sita", "Transport Office", "Pokhara")
        For Each row As dlms1DataSet.dlmsRow In ds.dlms
            Console.WriteLine("{0}  {1}  expires {2:yyyy-MM-dd}", row.ID, row.Owners_Name, row.Expire_Date)
        Next

        ' The lookup depends on the second added row having been given ID -2; FindByID returns
        ' Nothing for an ID that is not in the table.
        Dim found As dlms1DataSet.dlmsRow = ds.dlms.FindByID(-2)
        Console.WriteLine("Found by ID -2: {0}", found.Owners_Name)

        ' Writing the schema inline means the fresh typed dataset below reads the file back into
        ' its dlms table with every column.
        ds.WriteXml(path, Global.System.Data.XmlWriteMode.WriteSchema)
        Dim read As dlms1DataSet = New dlms1DataSet()
        read.ReadXml(path)
        Console.WriteLine("Read {0} records from {1}", read.dlms.Count, path)
        For Each row As dlms1DataSet.dlmsRow In read.dlms
            Console.WriteLine("  {0}", row.Owners_Name)
        Next
        Return 0
    End Function
End Module
