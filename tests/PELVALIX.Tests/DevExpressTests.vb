Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Xunit

''' <summary>
''' 001's grid and editor helpers (modDevExpress) on the DevExpress controls as its forms
''' use them: the bound rows reach the grid's view and screen, a lookup gives its choice back.
''' </summary>
Public Class DevExpressTests

    ''' <summary>
    ''' A plain record whose four properties become the grid's columns; POZNAMKA is excluded when
    ''' the data is bound, and ID is not among the visible columns checked below.
    ''' </summary>
    Public Class Sluzba
        Public Property ID As Integer
        Public Property NAZEV As String
        Public Property CASTKA As Decimal
        Public Property POZNAMKA As String
    End Class

    <Fact>
    Public Sub GridZeSeznamuUkazeRadkySloupceFormatAZvyrazneni()
        Dim data As New List(Of Sluzba) From {
            New Sluzba With {.ID = 1, .NAZEV = "Nákup", .CASTKA = 50D},
            New Sluzba With {.ID = 2, .NAZEV = "Úklid", .CASTKA = 250.5D}}
        Using f As New Form With {.Size = New Size(700, 300)}, grid As New GridControl With {.Dock = DockStyle.Fill}, view As New GridView
            grid.MainView = view
            grid.ViewCollection.Add(view)
            view.GridControl = grid
            f.Controls.Add(grid)
            f.Show()
            PELVALIX.NatahniDataDXGrid(grid, data, Nothing, {"POZNAMKA"})
            ' The order CASTKA then NAZEV is the caption order expected from the visible columns,
            ' and "0.0 Kč" is the display format checked on row 1.
            PELVALIX.UpravSloupceDXGrid(grid, New List(Of PELVALIX.DXGridSloupec) From {
                New PELVALIX.DXGridSloupec("CASTKA", "Částka", "0.0 Kč"), New PELVALIX.DXGridSloupec("NAZEV", "Služba")})
            ' The condition "[CASTKA] > 100" holds for Úklid (250.5) and not for Nákup (50).
            Assert.Empty(Zavirej(Sub() PELVALIX.VytvorFormatCondition(view, "[CASTKA] > 100", "NAZEV", FontStyle.Bold, Color.Red)))

            Assert.Equal(2, view.DataRowCount)
            Assert.Equal("Úklid", view.GetRowCellValue(1, "NAZEV"))
            Assert.Equal({"Částka", "Služba"}, view.VisibleColumns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn).Select(Function(c) c.Caption))
            ' The expected text is built with ToString rather than written out, so the check holds
            ' whatever decimal separator the current culture uses.
            Assert.Equal(250.5D.ToString("0.0 Kč"), view.GetRowCellDisplayText(1, "CASTKA"))

            ' The grid's visible table is a DataGridView child of the GridControl; DoEvents lets
            ' pending messages be handled before it is drawn to a bitmap.
            Dim tabulka = grid.Controls.OfType(Of DataGridView)().Single()
            Application.DoEvents()
            Dim sloupec = tabulka.Columns.Cast(Of DataGridViewColumn).Single(Function(c) c.HeaderText = "Služba").Index
            Dim obraz As New Bitmap(tabulka.Width, tabulka.Height)
            tabulka.DrawToBitmap(obraz, New Rectangle(Point.Empty, tabulka.Size))
            ' Reads the pixel 4 px inside the right edge, halfway down, of the Služba cell in the
            ' given row.
            Dim barva = Function(radek As Integer)
                            Dim r = tabulka.GetCellDisplayRectangle(sloupec, radek, False)
                            Return obraz.GetPixel(r.Right - 4, r.Top + r.Height \ 2).ToArgb()
                        End Function
            Assert.Equal(Color.Red.ToArgb(), barva(1))
            Assert.NotEqual(Color.Red.ToArgb(), barva(0))
        End Using
    End Sub

    <Fact>
    Public Sub ObrazkovyComboVratiVolbuDoZaznamu()
        ' The record starts at ID 1, so the combo should first show "Aktivní"; selecting index 1
        ' must write key 2 back into the record.
        Dim zaznam As New Sluzba With {.ID = 1}
        Using f As New Form, combo As New ImageComboBoxEdit, obrazky As New ImageList
            obrazky.Images.Add(New Bitmap(16, 16))
            obrazky.Images.Add(New Bitmap(16, 16))
            f.Controls.Add(combo)
            f.Show()
            PELVALIX.PripojComboImage(combo, New Dictionary(Of Integer, String) From {{1, "Aktivní"}, {2, "Ukončená"}}, zaznam, "ID", obrazky)
            Assert.Equal("Aktivní", combo.Text)
            combo.SelectedIndex = 1
            Assert.Equal(2, zaznam.ID)
        End Using
    End Sub

End Class
