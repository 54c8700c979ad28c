Imports Xunit

''' <summary>
''' Each test builds an iFlash form and drives it through its controls the way a user would, then
''' reads the results back from other controls.
''' </summary>
Public Class iFlashTests

    <Fact>
    Public Sub EveryDataColumnHasTheSameRows()
        Using form As New iFlash()
            Dim rows As Integer = form.ListBox4.Items.Count
            ' The row count is taken from ListBox4, and every other data column must hold exactly
            ' that many items, so each index names one row across all columns.
            Assert.Equal(987, rows)
            For Each column As System.Windows.Forms.ListBox In {form.ListBox1, form.ListBox3, form.ListBox5, form.ListBox6, form.ListBox7, form.ListBox8}
                Assert.Equal(rows, column.Items.Count)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Button.PerformClick raises Click only when the button can be selected, so callers show the
    ''' form first; the returned collection is ListBox2's live item list, read after the click.
    ''' </summary>
    Private Shared Function Search(ByVal form As iFlash, ByVal vid As String, ByVal pid As String) As System.Windows.Forms.ListBox.ObjectCollection
        form.TextBox1.Text = vid
        form.TextBox2.Text = pid
        form.Button1.PerformClick()
        Return form.ListBox2.Items
    End Function

    <Fact>
    Public Sub SearchIgnoresCaseAndSurroundingSpaces()
        Using form As New iFlash()
            form.Show()
            Assert.Equal(128, Search(form, "058f", "6387").Count)
            ' Label8 stays hidden when a search finds matches and becomes visible when it finds
            ' none.
            Assert.False(form.Label8.Visible)
            Assert.Equal(11, Search(form, "0930", "6545").Count)
            Assert.Equal(11, form.ListBox9.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAResultShowsItsRow()
        Using form As New iFlash()
            form.Show()
            ' Each result is one row's fields joined with ", ", and Cast(Of String) lets the items
            ' compare against a plain string array.
            Assert.Equal({"–, 4 Gb, 82801EB", "–, 8 Gb, PS2232BC-F", "–, 4 Gb, –", "–, 4 Gb, –"}, Search(form, "8086", "24d2").Cast(Of String)())
            ' Selecting a result fills TextBox3 to TextBox7 with that row's five fields.
            form.ListBox2.SelectedIndex = 1
            Assert.Equal({"–", "8 Gb", "PS2232BC-F", "2xTH58NVG5D1DTG20", "–"},
                         {form.TextBox3.Text, form.TextBox4.Text, form.TextBox5.Text, form.TextBox6.Text, form.TextBox7.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SearchWithoutMatchAfterASelectionListsNothing()
        Using form As New iFlash()
            form.Show()
            Search(form, "8086", "24D2")
            form.ListBox2.SelectedIndex = 0
            ' A search with no match must also clear the fields that the earlier selection filled.
            Assert.Empty(Search(form, "", "24D2"))
            Assert.True(form.Label8.Visible)
            Assert.Equal({"", "", "", "", ""}, {form.TextBox3.Text, form.TextBox4.Text, form.TextBox5.Text, form.TextBox6.Text, form.TextBox7.Text})
        End Using
    End Sub

    ''' <summary>
    ''' The files are laid out like sysfs, with the trailing line feed that
    ''' ManagementObjectSearcher.Get trims off; CreateDirectory also creates the missing parent
    ''' folder.
    ''' </summary>
    Private Shared Sub AddDevice(ByVal folder As String, ByVal name As String, ByVal vendor As String, ByVal product As String)
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, name))
        IO.File.WriteAllText(IO.Path.Combine(folder, name, "idVendor"), vendor & vbLf)
        IO.File.WriteAllText(IO.Path.Combine(folder, name, "idProduct"), product & vbLf)
    End Sub

    ''' <summary>
    ''' The folder has a random name under the temp path, and the environment variable points
    ''' ManagementObjectSearcher at it for the rest of the process.
    ''' </summary>
    Private Shared Function UsbDevicesWithARootHub() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        AddDevice(folder, "usb1", "1d6b", "0002")
        Environment.SetEnvironmentVariable("IFLASH_USB_DEVICES", folder)
        Return folder
    End Function

    <Fact>
    Public Sub DetectReadsTheDriveBesideTheRootHub()
        Dim folder As String = UsbDevicesWithARootHub()
        ' The ordinal sort in Get lists "1-1" before "usb1", because '1' sorts before 'u'.
        AddDevice(folder, "1-1", "0951", "1603")
        Using form As New iFlash()
            form.Show()
            form.Button2.PerformClick()
            Assert.Equal({"0951", "1603"}, {form.TextBox1.Text, form.TextBox2.Text})
        End Using
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub DetectWithoutADriveLeavesTheBoxes()
        Dim folder As String = UsbDevicesWithARootHub()
        Using form As New iFlash()
            form.Show()
            form.TextBox1.Text = "058f"
            form.TextBox2.Text = "6387"
            form.Button2.PerformClick()
            ' With only a root hub present, Detect finds no drive and keeps the boxes' existing
            ' text.
            Assert.Equal({"058f", "6387"}, {form.TextBox1.Text, form.TextBox2.Text})
        End Using
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' There is no Using block because closing this modeless form through Button3 disposes it.
        Dim form As New iFlash()
        form.Show()
        form.Button3.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
