''' <summary>
''' Tests the asset entry window end to end: each test seeds the database with Sql, logs in, opens
''' windows through Main's menu items and App's forms, and clicks their buttons. The proposals are
''' checked: a serial number made of the product, a dash and a two-digit count, and an asset name
''' that puts the lab's second column in front of it. Each click is wrapped in Answer, whose result
''' is compared with the message the test expects, or with Nothing where none should appear. Other
''' tests cover a blank asset name, an empty product table, and the link that opens the product
''' window and returns.
''' </summary>
Public Class AssetTests
    <Fact>
    Public Sub CreateAssetProposesCodesStoresAndCountsOn()
        Run(Sub()
                ' Two products and one lab are seeded, and the lab's second column, PHYSICS, is
                ' what the asset names start with.
                Sql("insert into product values('PC', 'desktop'); insert into product values('UPS', 'power'); insert into LabDetails values('LAB - 01', 'PHYSICS', 'first floor')")
                LogIn("admin", "admin")
                Main.CreateNewAssetToolStripMenuItem.PerformClick()
                Dim window = App.CreateAsset
                ' There are no assets yet, so the count is 1, padded to two digits.
                Assert.Equal("PC-01", window.AsSrno.Text)
                ' Moving away and back raises SelectedIndexChanged even when index 0 was already
                ' selected, so the name is worked out again.
                window.labName.SelectedIndex = -1
                window.labName.SelectedIndex = 0
                Assert.Equal("PHYSICS-PC-01", window.AsName.Text)
                Assert.Equal("Asset Added Successfully", Answer(Sub() window.Button1.PerformClick()))
                ' After a successful add, the next serial is proposed: 1 + 1 gives PC-02.
                Assert.Equal("PC-02", window.AsSrno.Text)
                Main.AssetsToolStripMenuItem.PerformClick()
                Assert.Equal({"PC|PC-01|PHYSICS|PHYSICS-PC-01"}, Cells(App.View_Asset.DataGridView1))
                ' With nine assets of PC in PHYSICS both numbers keep two digits.
                Sql(String.Concat(Enumerable.Range(2, 8).Select(Function(i) $"insert into Asset values('PC', 'PC-0{i}', 'PHYSICS', '');")))
                window.proname.SelectedIndex = -1
                window.proname.SelectedIndex = 0
                Assert.Equal("PC-10", window.AsSrno.Text)
                window.labName.SelectedIndex = -1
                window.labName.SelectedIndex = 0
                Assert.Equal("PHYSICS-PC-10", window.AsName.Text)
                ' Another product, once the lab has named the asset, names it anew.
                window.proname.SelectedIndex = 1
                Assert.Equal("UPS-01", window.AsSrno.Text)
                Assert.Equal("PHYSICS-UPS-01", window.AsName.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub BlankAssetNameIsMarkedAndNothingStoredUntilFilled()
        Run(Sub()
                Sql("insert into product values('PC', 'desktop'); insert into LabDetails values('LAB - 01', 'PHYSICS', 'first floor')")
                LogIn("admin", "admin")
                Main.CreateNewAssetToolStripMenuItem.PerformClick()
                Dim window = App.CreateAsset
                window.AsName.Text = ""
                ' Nothing is expected because the blank check stops the click before any message.
                Assert.Null(Answer(Sub() window.Button1.PerformClick()))
                Assert.Equal("Cannot Keep Asset Name Blank", window.ErrorProvider1.GetError(window.AsName))
                ' count(*) comes back from SQLite as a 64-bit integer, hence 0L.
                Assert.Equal(0L, Sql("select count(*) from Asset"))
                window.AsName.Text = "PHYSICS-PC-01"
                Assert.Equal("Asset Added Successfully", Answer(Sub() window.Button1.PerformClick()))
                ' A successful add clears the mark that the blank check had set.
                Assert.Equal("", window.ErrorProvider1.GetError(window.AsName))
            End Sub)
    End Sub

    <Fact>
    Public Sub WithNoProductsItSaysSoAndDisablesAddAsset()
        Run(Sub()
                Sql("insert into LabDetails values('LAB - 01', 'PHYSICS', 'first floor')")
                LogIn("admin", "admin")
                Assert.Equal("No Products In Products Table Cannot Add Asset", Answer(Sub() Main.CreateNewAssetToolStripMenuItem.PerformClick()))
                Assert.False(App.CreateAsset.Button1.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub AddNewLinkOpensAddProductAndReturns()
        Run(Sub()
                Sql("insert into LabDetails values('LAB - 01', 'PHYSICS', 'first floor')")
                LogIn("admin", "admin")
                Answer(Sub() Main.CreateNewAssetToolStripMenuItem.PerformClick())
                Dim link = App.CreateAsset.LinkLabel1
                ' LinkLabel has no PerformClick, so its protected OnLinkClicked is invoked by
                ' reflection with the first link, as a click would.
                link.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
                Assert.False(App.CreateAsset.Visible)
                ' The product is entered in lower case, yet the serial proposed afterwards is
                ' expected in upper case.
                App.productdetails.proname.Text = "pc"
                App.productdetails.proDis.Text = "desktop"
                Answer(Sub() App.productdetails.Button1.PerformClick())
                ' Closing the product window brings the asset window back with the new product's
                ' serial proposed.
                App.productdetails.Button2.PerformClick()
                Assert.True(App.CreateAsset.Visible)
                Assert.Equal("PC-01", App.CreateAsset.AsSrno.Text)
            End Sub)
    End Sub
End Class
