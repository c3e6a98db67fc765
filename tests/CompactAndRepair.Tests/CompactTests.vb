Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit
Imports Database_Compact_And_Repair

Public Class CompactTests
    ' Compact: Database.mdb is replaced by its compacted copy, every row kept, Database2.mdb gone, the OK image shown.
    <Fact> Public Sub CompactKeepsEveryRow()
        TestDatabase.Fresh()
        TestDatabase.Execute("INSERT INTO tblSMSTelNo (TelNo, Name) VALUES (?, ?)", "0123", "Ann")
        TestDatabase.Execute("INSERT INTO tblSMSTimer (DateTime, PhoneNumber) VALUES (?, ?)", "2025-03-02 12:00:00", "0123")
        Using form As New frmCompactRepair
            form.Show()
            form.btnCompact.PerformClick()
            Dim shown As Color = CType(form.pboCompact.Image, Bitmap).GetPixel(8, 8)
            Assert.Equal(CType(form.ImageList1.Images(1), Bitmap).GetPixel(8, 8), shown)
            Assert.NotEqual(CType(form.ImageList1.Images(2), Bitmap).GetPixel(8, 8), shown)
        End Using
        Assert.False(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "Database2.mdb")))
        Assert.Equal("Ann", TestDatabase.Query("SELECT Name FROM tblSMSTelNo").Rows(0)(0))
        Assert.Equal(New Date(2025, 3, 2, 12, 0, 0), TestDatabase.Query("SELECT DateTime FROM tblSMSTimer").Rows(0)(0))
    End Sub
End Class
