''' <summary>
''' Checks the main window's database work on a fresh copy of the shipped database for each test:
''' filling on start, lists and labels that follow the chosen country and club, and saving. Expected
''' values are that database's rows, three countries and seven clubs, with Deutschland as Land-Nr
''' '1'. Query reads the results back from the file itself.
''' </summary>
Public Class DatabaseTests
    Inherits MainWindowTest

    <Fact>
    Public Sub J1_StartFillsCountriesAndClubsFromTheDatabase()
        Assert.Equal(New String() {"Deutschland", "England", "Spanien"}, Main.LandComboBox.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Land"))))
        Assert.Equal(7, Main.FM09DataSet1.Master.Count)
        Assert.Equal("Deutschland", Main.LandComboBox.Text)
    End Sub

    <Fact>
    Public Sub J2_ClubsAndLabelsFollowTheChosenCountryAndClub()
        Assert.Equal(New String() {"FC Bayern München", "Borussia Dortmund", "Hamburger SV"}, Main.NameComboBox.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Name"))))
        Assert.Equal("Bayern", Main.KurznamenLabel1.Text)
        Assert.Equal("1001", Main.EditorIDLabel1.Text)

        Main.LandComboBox.SelectedIndex = 1
        ' DoEvents runs any queued window messages before the lists and labels are read.
        Application.DoEvents()
        Assert.Equal(New String() {"FC Liverpool", "FC Arsenal"}, Main.NameComboBox.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Name"))))
        Assert.Equal("Liverpool", Main.KurznamenLabel1.Text)

        Main.NameComboBox.SelectedIndex = 1
        Application.DoEvents()
        Assert.Equal("Arsenal", Main.KurznamenLabel1.Text)
        Assert.Equal("2002", Main.EditorIDLabel1.Text)
    End Sub

    <Fact>
    Public Sub J2_ChoosingAClubRenamesNoClub()
        Main.LandComboBox.SelectedIndex = 2
        ' Focusing NameComboBox before changing its index and leaving it afterwards mimics a
        ' user's pick, which must only move to another club and never write the new name into the
        ' previous club's bound row.
        Main.NameComboBox.Focus()
        Main.NameComboBox.SelectedIndex = 1
        Main.TextBox1.Focus()
        Application.DoEvents()

        Assert.Equal("FC Barcelona", Main.NameComboBox.Text)
        Assert.Equal("FC Bayern München", Main.FM09DataSet1.Master.Single(Function(r) r.EditorID = "1001").Name)
        Assert.Equal("FC Barcelona", Main.FM09DataSet1.Master.Single(Function(r) r.EditorID = "3002").Name)
    End Sub

    <Fact>
    Public Sub J15_SaveWritesChangedAddedAndDeletedRowsToTheDatabase()
        Dim data As Global.FM_Soundeditor.FM09DataSet1 = Main.FM09DataSet1
        data.Land(0).Land = "BRD"
        data.Master.AddMasterRow("1004", "VfB Stuttgart", data.Land(0), "Stuttgart")
        ' Deleting 1003 while adding 1004 keeps the Master count at seven, which the last
        ' assertion checks.
        data.Master.Single(Function(r) r.EditorID = "1003").Delete()

        Main.LandBindingNavigatorSaveItem.PerformClick()

        Assert.Equal("BRD", Query("SELECT Land FROM Land WHERE [Land-Nr] = '1'"))
        Assert.Equal("Stuttgart", Query("SELECT Kurznamen FROM Master WHERE EditorID = '1004' AND [Land-Nr] = '1'"))
        ' ExecuteScalar returns SQLite's COUNT as a Long, hence 0L and 7L.
        Assert.Equal(0L, Query("SELECT COUNT(*) FROM Master WHERE EditorID = '1003'"))
        Assert.Equal(7L, Query("SELECT COUNT(*) FROM Master"))
    End Sub

    <Fact>
    Public Sub FillClearsTheTableFirstOnlyWhenClearBeforeFillIsSet()
        Main.LandTableAdapter.ClearBeforeFill = True
        Assert.Equal(3, Main.LandTableAdapter.Fill(Main.FM09DataSet1.Land))
        Assert.Equal(3, Main.FM09DataSet1.Land.Count)

        Main.LandTableAdapter.ClearBeforeFill = False
        Assert.Equal(3, Main.LandTableAdapter.Fill(Main.FM09DataSet1.Land))
        ' Without clearing, the second fill appends: 3 rows read, 3 + 3 = 6 in the table.
        Assert.Equal(6, Main.FM09DataSet1.Land.Count)
    End Sub

    <Fact>
    Public Sub UpdateAllWritesANewCountryAndItsNewClubTogether()
        Dim data As Global.FM_Soundeditor.FM09DataSet1 = Main.FM09DataSet1
        Dim italy = data.Land.AddLandRow("4", "Italien")
        data.Master.AddMasterRow("4001", "AC Mailand", italy, "Milan")

        ' 2 is one Land insert plus one Master insert, both written in the Added pass before any
        ' deletes.
        Assert.Equal(2, Main.TableAdapterManager.UpdateAll(data))

        Assert.Equal("Italien", Query("SELECT Land FROM Land WHERE [Land-Nr] = '4'"))
        Assert.Equal("AC Mailand", Query("SELECT Name FROM Master WHERE [Land-Nr] = '4'"))
        Assert.False(data.HasChanges())
    End Sub
End Class
