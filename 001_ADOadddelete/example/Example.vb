Option Strict Off
Option Explicit On

Imports ADOadddelete

' Adds three students to a DsStudent, finds one by idno, removes one, and writes the set as XML.
Module Example

    Sub Main()
        Dim ds As New DsStudent()
        ds.tablestu.AddtablestuRow("Fall River", 30, 3.5!, "1111", "CI", "Ann Smith", "MA", "2000")
        ds.tablestu.AddtablestuRow("Providence", 45, 2.75!, "2222", "BU", "Bob Jones", "RI", "1999")
        ds.tablestu.AddtablestuRow("Boston", 12, 3.1!, "3333", "CI", "Cal Lee", "MA", "2001")

        Dim found As DsStudent.tablestuRow = ds.tablestu.FindByidno("2222")
        Console.WriteLine("Found " & found.idno & ": " & found.name & ", " & found.major & ", gpa " & found.gpa)

        ds.tablestu.RemovetablestuRow(ds.tablestu.FindByidno("3333"))
        Console.WriteLine("Removed 3333; " & ds.tablestu.Count & " students left.")

        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub

End Module
