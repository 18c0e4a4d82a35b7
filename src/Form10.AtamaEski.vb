' Appends rows to the TABLO_ATAMA table of an Access database through DAO, for one sodid and
' dersid pair. It first scans the dgvders grid for the row whose first cell matches dersid and
' reads that row's fourth cell as a total. It then writes one row per chunk of that total: chunks
' of 2, followed by a single 1 when the total is odd, so for totals 1 through 14 the new rows'
' SURE values add up to the total. Each row takes the next value of the form-level counter
' atamaindex, which is advanced once per inserted row, so INDEX values keep rising across calls. A
' total outside 1 to 14, including an unmatched dersid, writes nothing, and the function returns 1
' whenever it does not throw.
Imports DAO

Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' sodid is written into SOD_ID of every new row, while dersid is used only to find the grid
    ''' row whose value decides how many rows to write. No return type is declared, so the result is
    ''' an Object. It is set to 1 at the end whether zero or seven rows were written, so a caller
    ''' cannot tell from it what happened. Exceptions from DAO or from converting the grid value
    ''' reach the caller unhandled.
    ''' </summary>
    Function tablo_atama_isle_eski(ByVal sodid As String, ByVal dersid As String)
        Dim veritabani As String
        ' The path is built from the process's current working directory, not from the
        ' executable's folder, so it moves if anything changes the working directory. For example,
        ' a working directory of C:\app gives C:\app\data\peryod.mdb.
        veritabani = My.Computer.FileSystem.CurrentDirectory & "\data\peryod.mdb"
        ' A new DBEngine is created on every call, and the database opened from it is closed at
        ' the end of the method, so no connection is kept between calls.
        Dim engine As New DAO.DBEngine
        Dim db As DAO.Database
        ' The two False arguments open the file non-exclusively and writable: other connections
        ' may use it at the same time, and the inserts below are allowed. The connect string
        ' supplies the password the file requires. A missing file or a rejected password throws
        ' here, before the grid is read.
        db = engine.OpenDatabase(veritabani, False, False, "MS Access;PWD=<database-password>")
        ' Holds the Field objects bound below, so each column is looked up by name once per call
        ' rather than once per inserted row.
        Dim field(50) As DAO.Field
        ' Never reassigned, so YERLESTIMI and CAKILDIMI are False on every row this method
        ' inserts.
        Dim gecerlikontrol As Boolean = False
        Dim i As Integer
        ' Starts at 0 and keeps that value when no grid row matches dersid. Since 0 matches none
        ' of the If blocks below, nothing is inserted, although the database is still opened and
        ' closed.
        Dim oturumsuresi As Integer
        Dim rs As DAO.Recordset
        ' The loop visits every row without stopping at a match, so when several rows carry the
        ' same id, the value of the last one wins.
        If dgvders.Rows.Count > 0 Then
            For i = 0 To dgvders.Rows.Count - 1
                ' Only the cell is trimmed, not dersid, so a dersid with leading or trailing
                ' spaces never matches a row.
                If Trim(dgvders.Rows.Item(i).Cells(0).Value) = dersid Then
                    ' The cell's Object value is converted to Integer implicitly. A non-numeric
                    ' value throws here, and a fractional value is rounded to the even integer on
                    ' a tie, so 2.5 becomes 2 and 3.5 becomes 4, which then selects a different
                    ' block below.
                    oturumsuresi = dgvders.Rows.Item(i).Cells(3).Value
                End If
            Next
        End If
        ' Opened once for all inserts of this call; every AddNew and Update below works on this
        ' one recordset.
        rs = db.OpenRecordset("TABLO_ATAMA")
        ' Bound once, right after the recordset opens. After each AddNew these same Field objects
        ' address the new record's buffer, which is why one set serves every row.
        field(0) = rs.Fields("INDEX")
        field(1) = rs.Fields("SOD_ID")
        field(2) = rs.Fields("HAFTA_NO")
        field(3) = rs.Fields("SURE")
        field(4) = rs.Fields("GUN_ID")
        field(5) = rs.Fields("SAAT_ID")
        field(6) = rs.Fields("YERLESTIMI")
        field(7) = rs.Fields("CAKILDIMI")

        ' Both values fit in one row, so SURE takes the integer itself. For example, 2 gives a
        ' single row with SURE 2, and atamaindex advances by 1. The blocks below write SURE as the
        ' string "2" or "1", which the field converts on assignment.
        If oturumsuresi = 1 Or oturumsuresi = 2 Then
            'ATAMA_ID
            rs.AddNew()
            ' atamaindex is a form-level counter that this method reads and increments but never
            ' resets. The first row of this call therefore continues the sequence: if the previous
            ' call's last row got INDEX 39, this one gets 40.
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = oturumsuresi
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            ' In DAO's Update, the 1 selects the regular update type and False means the write is
            ' not forced over a conflicting change. The row is saved at once. No transaction
            ' surrounds these calls, so rows written before a later exception stay in the table.
            rs.Update(1, False)
            ' Lets the form process pending window messages between inserts so it stays
            ' responsive. Any event handler that runs here does so while the recordset is open and
            ' before atamaindex has been advanced past the row just saved.
            Application.DoEvents()
            ' Advanced only after Update returns, so an Update that throws leaves the counter on
            ' the value it tried to use.
            atamaindex = atamaindex + 1
        End If
        ' A value of 3 becomes two rows, SURE 2 then SURE 1. With atamaindex 10 on entry, they get
        ' INDEX 10 and 11, and the counter leaves at 12.
        If oturumsuresi = 3 Then

            'ATAMA_ID
            rs.AddNew()
            ' The first row of every multi-row block carries SURE 2; a block never starts with the
            ' odd remainder.
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            ' The second row takes what is left of 3 after the first 2, so this block's SURE
            ' values total 3.
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "1"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' A value of 4 becomes two rows of SURE 2. With atamaindex 10 on entry, the rows get INDEX
        ' 10 and 11.
        If oturumsuresi = 4 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            ' The second 2 completes the total of 4; no even value produces a SURE 1 row.
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' A value of 5 becomes three rows, 2, 2 and 1, in that order, and atamaindex advances by
        ' 3.
        If oturumsuresi = 5 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            ' The odd remainder is always written last, so within a block the SURE 1 row has the
            ' highest INDEX.
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "1"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' A value of 6 becomes three rows of SURE 2. With atamaindex 20 on entry, they get INDEX
        ' 20, 21 and 22, and the counter leaves at 23.
        If oturumsuresi = 6 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            ' Each row is its own AddNew and Update pair, so it is committed before the next row's
            ' buffer is started.
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            ' Third and last 2, bringing the total to 6.
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' A value of 7 becomes four rows, three of SURE 2 and one of SURE 1, so atamaindex
        ' advances by 4.
        If oturumsuresi = 7 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            ' The closing SURE 1 row: 2 + 2 + 2 + 1 gives back the total of 7.
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "1"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' A value of 8 becomes four rows of SURE 2. For every value these blocks handle, the row
        ' count is the value divided by 2 and rounded up, here 4.
        If oturumsuresi = 8 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            ' Fourth 2 of the block, completing 8.
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' A value of 9 becomes five rows, four of SURE 2 and then one of SURE 1. From atamaindex
        ' 30 on entry, they take INDEX 30 to 34.
        If oturumsuresi = 9 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            ' Remainder row: 4 × 2 + 1 = 9.
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "1"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' A value of 10 becomes five rows of SURE 2, with INDEX values running consecutively from
        ' the counter's value on entry.
        If oturumsuresi = 10 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            ' Fifth 2, completing 10.
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' A value of 11 becomes six rows, five of SURE 2 and a final SURE 1, and atamaindex
        ' advances by 6.
        If oturumsuresi = 11 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            ' Remainder row: 5 × 2 + 1 = 11.
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "1"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' A value of 12 becomes six rows of SURE 2. From atamaindex 50 on entry, they take INDEX
        ' 50 to 55.
        If oturumsuresi = 12 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            ' Sixth 2, completing 12.
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

        End If
        ' A value of 13 becomes seven rows, six of SURE 2 and then one of SURE 1, so the counter
        ' advances by 7.
        If oturumsuresi = 13 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            ' Remainder row: 6 × 2 + 1 = 13.
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "1"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' A value of 14 becomes seven rows of SURE 2, and 14 is the largest value with a block.
        ' Values of 15 and above, like 0 or negatives, match no block and write nothing.
        If oturumsuresi = 14 Then

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1

            'ATAMA_ID
            rs.AddNew()
            ' Seventh 2, completing 14. From atamaindex 60 on entry, this block writes INDEX 60 to
            ' 66 and leaves the counter at 67.
            field(0).Value = atamaindex
            'SOD_ID
            field(1).Value = sodid
            'HAFTA_NO
            field(2).Value = "0"
            'SURE
            field(3).Value = "2"
            'GUN_ID
            field(4).Value = "-1"
            'SAAT_ID
            field(5).Value = "-1"
            'YERLESTIMI
            field(6).Value = gecerlikontrol
            'CAKILDIMI
            field(7).Value = gecerlikontrol
            rs.Update(1, False)
            Application.DoEvents()
            atamaindex = atamaindex + 1
        End If
        ' Closes the recordset and the database only after the last block of the lesson has been
        ' written.
        rs.Close()
        db.Close()
        ' Assigning to the function name sets the return value. It is 1 for every call that
        ' reaches this line, including calls that wrote no rows.
        tablo_atama_isle_eski = 1
    End Function
End Class
