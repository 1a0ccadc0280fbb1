''' <summary>
''' Tables (main window Tables, frmTabMenu): each table job adds a row through its form, finds it
''' in the list and again once the list is read anew from the database, and deletes it through its
''' confirm form; then the rules the adds and deletes rest on.
''' </summary>
Public Class TableTests

    ''' <summary>Main window Tables.</summary>
    Private Shared Function Tables() As frmTabMenu
        ' Each navigation helper starts again from the main window and returns the form's shared
        ' default instance. Calling a helper a second time reopens that same form and has its
        ' lists read anew, so a variable taken from an earlier call still points at the reloaded
        ' lists.
        MainWindow().cmdTables.PerformClick()
        Return frmTabMenu.DefInstance
    End Function

    ''' <summary>Tables, Vehicle: Products, Axle configurations or Brakes.</summary>
    Private Shared Function VehicleMenu() As frmVehMenu
        ' Goes through Tables on every call, so a fresh Vehicle menu is shown before any of its
        ' three buttons is pressed.
        Tables().cmdVehicle.PerformClick()
        Return frmVehMenu.DefInstance
    End Function

    Private Shared Function Products() As frmVehProduct
        VehicleMenu().cmdProduct.PerformClick()
        Return frmVehProduct.DefInstance
    End Function

    Private Shared Function Axles() As frmVehAxle
        VehicleMenu().cmdDriver.PerformClick()
        Return frmVehAxle.DefInstance
    End Function

    ''' <summary>Tables, Vehicle, Brakes: the brake rows of a product and axle configuration.</summary>
    Private Shared Function VehicleBrakes(ByVal product As String, ByVal configuration As String) As frmTabVehicle
        ' The product and configuration are chosen by their trimmed list text. IndexOf throws
        ' ArgumentException when either is missing, so a misspelt name fails the test here rather
        ' than selecting nothing.
        VehicleMenu().cmdBrake.PerformClick()
        Dim choice As frmTabVehType = frmTabVehType.DefInstance
        choice.lstProd.SelectedIndex = IndexOf(choice.lstProd, product)
        choice.lstAxleNo.SelectedIndex = IndexOf(choice.lstAxleNo, configuration)
        choice.cmdContinue.PerformClick()
        Return frmTabVehicle.DefInstance
    End Function

    Private Shared Function TrailerBrakes() As frmTabTrailer
        Tables().cmdTrailer.PerformClick()
        Return frmTabTrailer.DefInstance
    End Function

    Private Shared Function Tyres() As frmTabTyre
        Tables().cmdTyre_Veh.PerformClick()
        Return frmTabTyre.DefInstance
    End Function

    Private Shared Function TrailerTyres() As frmTabTyreTra
        Tables().cmdTyre_Tra.PerformClick()
        Return frmTabTyreTra.DefInstance
    End Function

    Private Shared Function SavedFiles() As frmTabFiles
        Tables().cmdTruck.PerformClick()
        Return frmTabFiles.DefInstance
    End Function

    ''' <summary>The row whose columns hold the given texts (trimmed), or -1.</summary>
    Private Shared Function RowOf(ByVal columns() As ListBox, ByVal ParamArray texts() As String) As Integer
        ' Only the first texts.Length columns are compared, so fewer texts match on a prefix:
        ' RowOf(columns, "front", "front axle 9 t") ignores cylinder, lever and diameter. Each
        ' compared column is assumed to have at least as many items as the first. The first
        ' matching row is returned.
        For row As Integer = 0 To columns(0).Items.Count - 1
            ' The lambda reads r, a copy of the loop variable, and All runs at once inside this
            ' pass of the loop.
            Dim r As Integer = row
            If Enumerable.Range(0, texts.Length).All(Function(k) Trim(columns(k).Items(r).ToString()) = texts(k)) Then Return row
        Next
        Return -1
    End Function

    ''' <summary>Picks a row in the list the user clicks and lets the form's timer move the other
    ''' columns to it.</summary>
    Private Shared Sub Choose(ByVal list As ListBox, ByVal row As Integer)
        ' Only the clicked list is set directly. For the 300 ms after that, messages are pumped so
        ' the form's timer ticks and moves the other columns to the same row. The 10 ms sleep
        ' keeps the wait from spinning at full speed.
        list.SelectedIndex = row
        Dim until As Date = Now.AddMilliseconds(300)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Presses the button; checks that it showed only the message and that the list,
    ''' once reopened from the database, still has as many rows.</summary>
    Private Shared Sub AssertRefused(ByVal button As Button, ByVal message As String, ByVal list As ListBox, ByVal reopen As Action)
        ' The row count is taken before the press. Comparing Answering's result with a one-item
        ' array means exactly one modal form, with exactly this text, must appear. An equal count
        ' after reopening shows that the database gained or lost no row.
        Dim rows As Integer = list.Items.Count
        Assert.Equal({message}, Answering(Sub() button.PerformClick()))
        reopen()
        Assert.Equal(rows, list.Items.Count)
    End Sub

    Private Shared Function Updated() As String()
        ' Text 180 is what every add and confirmed delete in these tests is expected to show, and
        ' nothing else.
        Return {globarrstrInfoTexts(180)}
    End Function

    <Fact>
    Public Sub ProductIsAddedKeptAndDeleted()
        ' "Tipper" is typed, but the list and the confirm form show "tipper", so products are kept
        ' in lower case.
        Dim form As frmVehProduct = Products()
        form.tbNewProd.Text = "Tipper"
        Assert.Equal(Updated(), Answering(Sub() form.cmdAdd.PerformClick()))
        ' Used as an assertion: IndexOf throws when the new product is not listed.
        IndexOf(form.lstProd, "tipper")

        ' Products() reopens the same instance that form refers to, so the index is looked up in
        ' the freshly read list.
        Products().lstProd.SelectedIndex = IndexOf(form.lstProd, "tipper")
        form.cmdDelete.PerformClick()
        Assert.Equal("tipper", frmDelVehProd.DefInstance.lbProduct.Text)
        Assert.Equal(Updated(), Answering(Sub() frmDelVehProd.DefInstance.cmdYes.PerformClick()))
        Assert.False(frmDelVehProd.DefInstance.Visible)
        ' The open form's list has already dropped the row, and reopening confirms the database no
        ' longer has it.
        Assert.Equal(-1, RowOf({form.lstProd}, "tipper"))
        Assert.Equal(-1, RowOf({Products().lstProd}, "tipper"))
    End Sub

    <Fact>
    Public Sub AxleConfigurationIsAddedListedOnceAndDeleted()
        Dim form As frmVehAxle = Axles()
        ' Typed as "8X4" and listed as "8x4". The axle count 4 is what the confirm form shows on
        ' delete.
        form.tbNewAxle.Text = "8X4"
        form.tbNewAxleNo.Text = "4"
        Assert.Equal(Updated(), Answering(Sub() form.cmdAdd.PerformClick()))
        IndexOf(form.lstAxleNo, "8x4")

        ' After the list is read anew, the new configuration must appear once, not once per load
        ' or per add.
        Assert.Single(Axles().lstAxleNo.Items.Cast(Of Object)().Where(Function(x) x.ToString() = "8x4"))
        form.lstAxleNo.SelectedIndex = IndexOf(form.lstAxleNo, "8x4")
        form.cmdDelete.PerformClick()
        Assert.Equal("4", frmDelVehAxle.DefInstance.lblAxleNo.Text)
        Assert.Equal(Updated(), Answering(Sub() frmDelVehAxle.DefInstance.cmdYes.PerformClick()))
        Assert.Equal(-1, RowOf({form.lstAxleNo}, "8x4"))
        Assert.Equal(-1, RowOf({Axles().lstAxleNo}, "8x4"))
    End Sub

    <Fact>
    Public Sub VehicleBrakeRowIsAddedKeptAndDeleted()
        Dim form As frmTabVehicle = VehicleBrakes("city", "4x2")
        Dim columns() As ListBox = {form.lstType, form.lstAxle, form.lstCyl, form.lstLever, form.lstBrDiam}
        ' The axle text goes in with capitals and is listed in lower case, as the RowOf texts
        ' show.
        form.tbType.Text = "front"
        form.tbAxle.Text = "Front axle 9 t"
        form.tbCyl.Text = "24"
        form.tbLever.Text = "140"
        form.tbDiam.Text = "430"
        Assert.Equal(Updated(), Answering(Sub() form.cmdAdd.PerformClick()))
        Assert.NotEqual(-1, RowOf(columns, "front", "front axle 9 t", "24", "140", "430"))

        VehicleBrakes("city", "4x2")
        ' Picking row 0 through the lever column is expected to bring text 183 alone, without the
        ' confirm form. The next step picks through the brake diameter column instead.
        Choose(form.lstLever, 0)
        Assert.Equal({globarrstrInfoTexts(183)}, Answering(Sub() form.cmdDelete.PerformClick()))
        Choose(form.lstBrDiam, RowOf(columns, "front", "front axle 9 t", "24", "140", "430"))
        form.cmdDelete.PerformClick()
        Assert.Equal("front axle 9 t", frmDelVehBrake.DefInstance.lblAxleTerm.Text)
        Assert.Equal(Updated(), Answering(Sub() frmDelVehBrake.DefInstance.cmdYes.PerformClick()))
        ' Only the added row goes. The shipped "front axle 6.3 t" row of the same type "front"
        ' stays, so the delete matches more than the type.
        Assert.Equal(-1, RowOf(columns, "front", "front axle 9 t"))
        Assert.NotEqual(-1, RowOf(columns, "front", "front axle 6.3 t"))
        VehicleBrakes("city", "4x2")
        Assert.Equal(-1, RowOf(columns, "front", "front axle 9 t"))
    End Sub

    <Fact>
    Public Sub TrailerBrakeRowIsAddedKeptAndDeleted()
        Dim form As frmTabTrailer = TrailerBrakes()
        ' The columns for tb200 and tb300 are not in this array, so 8000 and 13000 are not
        ' checked. The product is listed upper-cased, as "AXLE 12T".
        Dim columns() As ListBox = {form.lstProd, form.lstDiam, form.lstCyl, form.lstLever, form.lst100, form.lst450}
        form.tbProd.Text = "Axle 12t"
        form.tbDiam.Text = "430"
        form.tbCyl.Text = "36"
        form.tbLever.Text = "170"
        form.tb100.Text = "3000"
        form.tb200.Text = "8000"
        form.tb300.Text = "13000"
        form.tb450.Text = "20000"
        Assert.Equal(Updated(), Answering(Sub() form.cmdAdd.PerformClick()))
        Assert.NotEqual(-1, RowOf(columns, "AXLE 12T", "430", "36", "170", "3000", "20000"))

        TrailerBrakes()
        ' Four texts are enough here, because RowOf matches on the first four columns.
        Choose(form.lst450, RowOf(columns, "AXLE 12T", "430", "36", "170"))
        form.cmdDelete.PerformClick()
        Assert.Equal("AXLE 12T", frmDelTrailer.DefInstance.lbAxle.Text)
        Assert.Equal(Updated(), Answering(Sub() frmDelTrailer.DefInstance.cmdYes.PerformClick()))
        Assert.Equal(-1, RowOf(columns, "AXLE 12T"))
        Assert.Equal(-1, RowOf({TrailerBrakes().lstProd}, "AXLE 12T"))
    End Sub

    <Fact>
    Public Sub VehicleTyreIsAddedKeptAndDeleted()
        Dim form As frmTabTyre = Tyres()
        Dim columns() As ListBox = {form.lstDiam, form.lstRadie, form.lstFactor}
        ' Typed with a lower-case "r" and listed as "305/70R22.5", so tyre dimensions are
        ' upper-cased.
        form.tbDiam.Text = "305/70r22.5"
        form.tbRadie.Text = "496"
        form.tbFactor.Text = "1.05"
        Assert.Equal(Updated(), Answering(Sub() form.cmdAdd.PerformClick()))
        Assert.NotEqual(-1, RowOf(columns, "305/70R22.5", "496", "1.05"))

        Tyres()
        Choose(form.lstFactor, RowOf(columns, "305/70R22.5", "496", "1.05"))
        form.cmdDelete.PerformClick()
        Assert.Equal("305/70R22.5", frmDelTyre.DefInstance.lbDiam.Text)
        Assert.Equal(Updated(), Answering(Sub() frmDelTyre.DefInstance.cmdYes.PerformClick()))
        Assert.Equal(-1, RowOf(columns, "305/70R22.5"))
        Assert.Equal(-1, RowOf({Tyres().lstDiam}, "305/70R22.5"))
    End Sub

    <Fact>
    Public Sub TrailerTyreIsAddedKeptAndDeleted()
        Dim form As frmTabTyreTra = TrailerTyres()
        Dim columns() As ListBox = {form.lstDiam, form.lstRadie, form.lstFactor, form.lstBrakeDiam}
        form.tbDiam.Text = "305/70r19.5"
        form.tbRadie.Text = "450"
        form.tbFactor.Text = "1.02"
        form.tbBrakeDiam.Text = "420"
        Assert.Equal(Updated(), Answering(Sub() form.cmdAdd.PerformClick()))
        Assert.NotEqual(-1, RowOf(columns, "305/70R19.5", "450", "1.02", "420"))

        TrailerTyres()
        Choose(form.lstBrakeDiam, RowOf(columns, "305/70R19.5", "450", "1.02", "420"))
        form.cmdDelete.PerformClick()
        Assert.Equal("305/70R19.5", frmDelTyreTra.DefInstance.lbDiam.Text)
        Assert.Equal(Updated(), Answering(Sub() frmDelTyreTra.DefInstance.cmdYes.PerformClick()))
        Assert.Equal(-1, RowOf(columns, "305/70R19.5"))
        Assert.Equal(-1, RowOf({TrailerTyres().lstDiam}, "305/70R19.5"))
    End Sub

    <Fact>
    Public Sub SavedFileIsListedAndDeletedWithItsFile()
        ' The program must be started before DBACCESS and file_path are used directly below.
        MainWindow()
        ' The row and its empty file are made directly, without Save. fnCreateFileName is expected
        ' to yield "TAB 1.VEH", the text looked up in the list below.
        Dim name As String = VEHICLE.fnCreateFileName("tab 1", "veh")
        DBACCESS.fnOpenDatabase("Brake", 0, 0, 0)
        DBACCESS.TBOpen_Files()
        Assert.True(DBACCESS.fnAddTB_Files(name, "Table test"))
        IO.File.WriteAllText(file_path & name, "")

        Dim form As frmTabFiles = SavedFiles()
        Choose(form.lstRegNo, IndexOf(form.lstRegNo, "TAB 1.VEH"))
        ' The description column follows the chosen row through the form's timer, and its text is
        ' padded, hence the Trim.
        Assert.Equal("TABLE TEST", Trim(form.lstDescrip.Text))
        form.cmdDelete.PerformClick()
        Assert.Equal({globarrstrInfoTexts(180)}, Answering(Sub() frmDelFile.DefInstance.cmdYes.PerformClick()))
        ' Deleting the row also removes the file itself from file_path.
        Assert.False(IO.File.Exists(file_path & name))
        Assert.Equal(-1, RowOf({form.lstRegNo}, "TAB 1.VEH"))
        Assert.Equal(-1, RowOf({SavedFiles().lstRegNo}, "TAB 1.VEH"))
    End Sub

    <Fact>
    Public Sub AddWithAnEmptyNonNumericOrTooLargeFieldShowsItsMessageAndAddsNothing()
        Dim product As frmVehProduct = Products()
        product.tbNewProd.Text = ""
        ' Each refused add is checked through AssertRefused: one message only, and the same row
        ' count after the list is read anew.
        AssertRefused(product.cmdAdd, globarrstrInfoTexts(171), product.lstProd, Sub() Products())

        Dim axle As frmVehAxle = Axles()
        axle.tbNewAxle.Text = "8x4"
        ' A non-numeric axle count brings text 159, the same text the trailer's "430 mm" diameter
        ' brings below.
        axle.tbNewAxleNo.Text = "four"
        AssertRefused(axle.cmdAdd, globarrstrInfoTexts(159), axle.lstAxleNo, Sub() Axles())
        ' Both fields are typed again, so that only the axle count differs from the previous
        ' attempt.
        axle.tbNewAxle.Text = "8x4"
        axle.tbNewAxleNo.Text = "99999999999"
        ' The expected message is text 157 with " 8" appended.
        AssertRefused(axle.cmdAdd, globarrstrInfoTexts(157) & " 8", axle.lstAxleNo, Sub() Axles())

        Dim brake As frmTabVehicle = VehicleBrakes("city", "4x2")
        brake.tbType.Text = "front"
        brake.tbCyl.Text = "24"
        ' An empty lever brings text 161. The axle text is left as it was.
        brake.tbLever.Text = ""
        brake.tbDiam.Text = "430"
        AssertRefused(brake.cmdAdd, globarrstrInfoTexts(161), brake.lstType, Sub() VehicleBrakes("city", "4x2"))

        Dim trailer As frmTabTrailer = TrailerBrakes()
        trailer.tbProd.Text = "Axle 12t"
        trailer.tbDiam.Text = "430 mm"
        AssertRefused(trailer.cmdAdd, globarrstrInfoTexts(159), trailer.lstProd, Sub() TrailerBrakes())

        Dim tyre As frmTabTyre = Tyres()
        ' A dimension written with "-" instead of "R" brings text 163.
        tyre.tbDiam.Text = "275/70-22.5"
        AssertRefused(tyre.cmdAdd, globarrstrInfoTexts(163), tyre.lstDiam, Sub() Tyres())

        Dim trailerTyre As frmTabTyreTra = TrailerTyres()
        trailerTyre.tbDiam.Text = "305/70R19.5"
        trailerTyre.tbRadie.Text = "450"
        trailerTyre.tbFactor.Text = "1.02"
        ' An empty brake diameter brings text 229, although the other three fields are filled.
        trailerTyre.tbBrakeDiam.Text = ""
        AssertRefused(trailerTyre.cmdAdd, globarrstrInfoTexts(229), trailerTyre.lstDiam, Sub() TrailerTyres())
    End Sub

    <Fact>
    Public Sub AddingARowThatIsThereShowsAlreadyThere()
        Dim already As String = globarrstrInfoTexts(173)

        Dim product As frmVehProduct = Products()
        ' "City" is refused although the list holds "city", so the duplicate check ignores case,
        ' in line with products being stored lower-cased.
        product.tbNewProd.Text = "City"
        AssertRefused(product.cmdAdd, already, product.lstProd, Sub() Products())

        Dim axle As frmVehAxle = Axles()
        axle.tbNewAxle.Text = "6x4"
        axle.tbNewAxleNo.Text = "3"
        AssertRefused(axle.cmdAdd, already, axle.lstAxleNo, Sub() Axles())

        Dim brake As frmTabVehicle = VehicleBrakes("city", "4x2")
        brake.tbType.Text = "front"
        ' The duplicate is expected to be found even with the axle text empty.
        brake.tbAxle.Text = ""
        brake.tbCyl.Text = "16"
        brake.tbLever.Text = "135"
        brake.tbDiam.Text = "410"
        AssertRefused(brake.cmdAdd, already, brake.lstType, Sub() VehicleBrakes("city", "4x2"))

        Dim trailer As frmTabTrailer = TrailerBrakes()
        trailer.tbProd.Text = "Axle 6.5T"
        trailer.tbDiam.Text = "300"
        trailer.tbCyl.Text = "16"
        trailer.tbLever.Text = "127"
        ' The four force fields hold 1 to 4, yet the add is still expected to be refused as
        ' already there.
        trailer.tb100.Text = "1"
        trailer.tb200.Text = "2"
        trailer.tb300.Text = "3"
        trailer.tb450.Text = "4"
        AssertRefused(trailer.cmdAdd, already, trailer.lstProd, Sub() TrailerBrakes())

        Dim tyre As frmTabTyre = Tyres()
        tyre.tbDiam.Text = "295/80R22.5"
        tyre.tbRadie.Text = "503"
        tyre.tbFactor.Text = "1.10"
        AssertRefused(tyre.cmdAdd, already, tyre.lstDiam, Sub() Tyres())

        Dim trailerTyre As frmTabTyreTra = TrailerTyres()
        trailerTyre.tbDiam.Text = "235/75R17.5"
        trailerTyre.tbRadie.Text = "385"
        trailerTyre.tbFactor.Text = "1.10"
        trailerTyre.tbBrakeDiam.Text = "300"
        AssertRefused(trailerTyre.cmdAdd, already, trailerTyre.lstDiam, Sub() TrailerTyres())
    End Sub

    <Fact>
    Public Sub DeleteOfAShippedRowShowsItMayNotBeDeleted()
        ' Text 179 is expected for every row chosen here: row 0 of each brake and tyre table and
        ' the shipped "city" and "4x2".
        Dim refused As String = globarrstrInfoTexts(179)

        Dim product As frmVehProduct = Products()
        product.lstProd.SelectedIndex = IndexOf(product.lstProd, "city")
        AssertRefused(product.cmdDelete, refused, product.lstProd, Sub() Products())

        Dim axle As frmVehAxle = Axles()
        axle.lstAxleNo.SelectedIndex = IndexOf(axle.lstAxleNo, "4x2")
        AssertRefused(axle.cmdDelete, refused, axle.lstAxleNo, Sub() Axles())

        Dim brake As frmTabVehicle = VehicleBrakes("city", "4x2")
        ' The row is picked through the same column the successful delete tests use for each
        ' table, so the selection reaches the delete button.
        Choose(brake.lstBrDiam, 0)
        AssertRefused(brake.cmdDelete, refused, brake.lstType, Sub() VehicleBrakes("city", "4x2"))

        Dim trailer As frmTabTrailer = TrailerBrakes()
        Choose(trailer.lst450, 0)
        AssertRefused(trailer.cmdDelete, refused, trailer.lstProd, Sub() TrailerBrakes())

        Dim tyre As frmTabTyre = Tyres()
        Choose(tyre.lstFactor, 0)
        AssertRefused(tyre.cmdDelete, refused, tyre.lstDiam, Sub() Tyres())

        Dim trailerTyre As frmTabTyreTra = TrailerTyres()
        Choose(trailerTyre.lstBrakeDiam, 0)
        AssertRefused(trailerTyre.cmdDelete, refused, trailerTyre.lstDiam, Sub() TrailerTyres())
    End Sub

End Class
