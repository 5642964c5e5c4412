Imports ObvaBex
Imports Xunit

Public Class ModulesTests

    ''' <summary>
    ''' Form1_Load ends in SerialCheck; with the template's empty serial it says UnRegistered, and a
    ''' serial that is not the code of the user's name is refused as well.
    ''' </summary>
    <Fact>
    Public Sub SerialCheckRefusesAWrongSerial()
        TestHost.MessageBoxTexts.Clear()
        Dim f As Form1 = TestHost.StartForm()
        Try
            Assert.DoesNotContain(TestHost.MessageBoxTexts, Function(t) t.Contains("Error"))
            Assert.Contains("UnRegistered", f.Text)

            aUserName = "Ann Diver"
            aSerialNumber = "ABCDEFGH"
            Calcs.SerialCheck()

            Assert.NotEqual("", GeneratedSerialNumber)
            Assert.NotEqual(aSerialNumber, GeneratedSerialNumber)
            Assert.False(IsRegistered)
            Assert.Contains("UnRegistered", f.Text)
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>The second tank's start pressure label shows the dive's PStart2.</summary>
    <Fact>
    Public Sub SmartTRAKSecondTankShowsItsOwnStartPressure()
        Dim f As Form1 = TestHost.StartForm()
        Try
            CalcsSmartTRAK.SmartTRAKDataSet.Clear()
            Dim dive = CalcsSmartTRAK.SmartTRAKDataSet.Dives.NewRow()
            dive("PStart") = 200
            dive("PStart2") = 150
            dive("PStart3") = 90
            CalcsSmartTRAK.SmartTRAKDataSet.Dives.Rows.Add(dive)
            CalcsSmartTRAK.SmartTRAKBindingSource.DataSource = CalcsSmartTRAK.SmartTRAKDataSet
            CalcsSmartTRAK.SmartTRAKBindingSource.DataMember = "Dives"

            Dim c As Control = f.ImportStartBARLabel2
            While c IsNot Nothing
                c.Visible = True
                c = c.Parent
            End While
            CalcsSmartTRAK.BindSmartTrakDatabase()
            Application.DoEvents()

            Assert.Equal(150, Val(f.ImportStartBARLabel2.Text))
            Assert.Equal(90, Val(f.ImportStartBARLabel3.Text))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>
    ''' The IRIS reader turns each 16-character sample into a depth and a time; a profile of more
    ''' than a hundred samples fits as well.
    ''' </summary>
    <Fact>
    Public Sub IRISProfileReaderFillsDepthAndTimeArrays()
        Dim f As Form1 = TestHost.StartForm()
        Try
            ' The make and model as DoLoadSettings shows them: Mares "Computer" (index 3) has the
            ' model ID 1 of the sample file's FILE row and 16-character samples.
            f.DiveComputerMakesComboBox.Text = "Mares"
            f.DiveComputerModelComboBox.Text = "Computer"
            aImportFileName = VendorFiles.IRIS(IO.Path.GetTempPath())
            aComputerMake = "Mares"
            Calcs.ImportLogData()
            Dim profile As String = ""
            For s As Integer = 1 To 120
                profile &= (s Mod 50).ToString("0000") & New String("0"c, 12)
            Next
            CType(CalcsIRIS.DIVEBindingSource.Current, DataRowView)(2) = profile
            f.ImportBottomTimeLabelVal.Text = "42"

            CalcsIRIS.DoImportProfile()

            Assert.Equal(120, aDiveSampleCount)
            Assert.Equal(0.1, DepthArray(0), 3)
            Assert.Equal(4.9, DepthArray(48), 3)
            Assert.Equal(2.0, DepthArray(119), 3)
            Assert.Equal(21, TimeArray(0))
            Assert.Equal(2520, TimeArray(119))
        Finally
            TestHost.CloseForm(f)
        End Try
    End Sub

    ''' <summary>CDecomp gives back the bytes of a gzip buffer, its length from the gzip trailer.</summary>
    <Fact>
    Public Sub CDecompRestoresAGzipBuffer()
        Dim data = Enumerable.Range(0, 200000).Select(Function(i) CByte((i * 7 + i \ 300) Mod 251)).ToArray()
        Dim packed As New IO.MemoryStream
        Using zip As New IO.Compression.GZipStream(packed, IO.Compression.CompressionMode.Compress)
            zip.Write(data, 0, data.Length)
        End Using

        Assert.Equal(data, New CDecomp().DecompressByte(packed.ToArray()))
    End Sub

End Class
