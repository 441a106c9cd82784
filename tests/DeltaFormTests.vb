''' <summary>
''' Tests drive the Delta Loop main form the way a user would, by setting its NumericUpDown boxes
''' and clicking its button, and then check the figures and messages it shows. StartForm builds the
''' form through the application's own OnCreateMainForm and shows it, so every test begins from the
''' same startup state. Box finds a control by name, and Shown rounds a value to three decimals. The
''' save test swaps the process working directory for a fresh temp folder and restores it
''' afterwards.
''' </summary>
Public Class DeltaFormTests

    ' The form as My.MyApplication creates it at the start, shown as a person sees it.
    Private Shared Function StartForm() As DeltaForm
        ' Reflection reaches the generated application class, and passing True to CreateInstance
        ' lets a non-public constructor be used.
        Dim appType As Type = GetType(DeltaForm).Assembly.GetType("Delta_Loop.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType, True)
        ' OnCreateMainForm fills MainForm, so it must run before that property is read.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form As DeltaForm = appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        form.Show()
        Return form
    End Function

    Private Shared Function Box(form As DeltaForm, name As String) As NumericUpDown
        ' The string indexer searches only the form's direct children and gives Nothing for an
        ' unknown name.
        Return form.Controls(name)
    End Function

    Private Shared Function Shown(box As NumericUpDown) As Decimal
        ' Rounding to three decimals matches the N3 precision the form shows and saves.
        Return Math.Round(box.Value, 3)
    End Function

    <Fact>
    Public Sub StartOpensTheCalculatorWithPictureIconAndSixtyDegrees()
        Using form = StartForm()
            Assert.Equal("Delta Loop Calculator", form.Text)
            Assert.NotNull(CType(form.Controls("PictureBox1"), PictureBox).Image)
            Assert.NotNull(form.Icon)
            Assert.Equal(60D, Box(form, "NSudut").Value)
        End Using
    End Sub

    <Fact>
    Public Sub FrequencyGivesTotalSideTopAndHeight()
        Using form = StartForm()
            Box(form, "NFreq").Value = 14
            ' The expected values fit top = 2·side·sin(angle/2) and height = side·cos(angle/2): at
            ' 60° this gives top 7.293 and height 7.293·0.866 = 6.316.
            Assert.Equal(21.879D, Shown(Box(form, "NTotal")))
            Assert.Equal(7.293D, Shown(Box(form, "NSide")))
            Assert.Equal(7.293D, Shown(Box(form, "NTop")))
            Assert.Equal(21.879D, Shown(Box(form, "NPanjangHitung")))
            Assert.Equal(6.316D, Shown(Box(form, "NTinggi")))
            Assert.EndsWith("nilai sisi samping", form.Controls("LblPerintahSisi").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SideTellsTooShortInRedAndTooLongInBlue()
        Using form = StartForm()
            Box(form, "NFreq").Value = 14
            Dim label As Control = form.Controls("LblPerintahSisi")

            Box(form, "NSide").Value = 7
            Assert.Equal(7D, Shown(Box(form, "NTop")))
            Assert.Equal(21D, Shown(Box(form, "NPanjangHitung")))
            Assert.Equal(6.062D, Shown(Box(form, "NTinggi")))
            ' With side 7, the sides and top total 21, which is 0.879 under 21.879, so red; with
            ' side 7.5 the total is 22.5, giving −0.621, so blue.
            Assert.StartsWith("Kurang Panjang " + Format(0.879, "N3"), label.Text)
            Assert.Equal(Color.Red, label.ForeColor)
            Assert.Equal(Color.Red, Box(form, "NPanjangHitung").BackColor)

            Box(form, "NSide").Value = 7.5D
            Assert.StartsWith("Terlalu panjang " + Format(-0.621, "N3"), label.Text)
            Assert.Equal(Color.Blue, label.ForeColor)
            Assert.NotEqual(Color.Red, Box(form, "NPanjangHitung").BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub AngleRecomputesTopAndHeightForTheSameSide()
        Using form = StartForm()
            Box(form, "NFreq").Value = 14
            Box(form, "NSudut").Value = 120
            Assert.Equal(7.293D, Shown(Box(form, "NSide")))
            ' At 120°, top = 2·7.293·sin 60° = 12.632 and height = 7.293·cos 60° = 3.646.
            Assert.Equal(12.632D, Shown(Box(form, "NTop")))
            Assert.Equal(3.646D, Shown(Box(form, "NTinggi")))

            Box(form, "NSide").Value = 13
            Box(form, "NSudut").Value = 90
            Assert.Equal(13D, Box(form, "NSide").Value)
            ' At 90° with side 13, top = 2·13·sin 45° = 18.385, and the total is 13 + 13 + 18.385
            ' = 44.385.
            Assert.Equal(18.385D, Shown(Box(form, "NTop")))
            Assert.Equal(44.385D, Shown(Box(form, "NPanjangHitung")))
            Assert.Equal(9.192D, Shown(Box(form, "NTinggi")))
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheFiguresToADatedFileInTheWorkingFolder()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim before As String = Environment.CurrentDirectory
        Directory.CreateDirectory(folder)
        ' The save writes into the current directory, so the test points it at the empty temp
        ' folder.
        Environment.CurrentDirectory = folder
        Try
            Using form = StartForm()
                Box(form, "NFreq").Value = 14
                CType(form.Controls("BtnSave"), Button).PerformClick()
            End Using
            ' Assert.Single also proves that exactly one file was written.
            Dim saved As String = Assert.Single(Directory.GetFiles(folder))
            Assert.Matches("^Delta_loop-\d{8}-\d{6}\.txt$", Path.GetFileName(saved))
            Dim lines As String() = File.ReadAllLines(saved)
            Assert.Equal(6, lines.Length)
            ' Format uses the current culture, so the expected text follows the same separators,
            ' including the trailing space.
            Assert.Equal("Frekuensi            : " + Format(14, "N3") + " MHz ", lines(0))
            Assert.Equal("Sudut                : 60 derajat ", lines(1))
            Assert.Equal("Panjang Sisi Samping : " + Format(7.293, "N3") + " m ", lines(2))
            Assert.Equal("Panjang Sisi Atas    : " + Format(7.293, "N3") + " m ", lines(3))
            Assert.Equal("Tinggi Antenna       : " + Format(6.316, "N3") + " m ", lines(4))
            Assert.Equal("Total Panjang elemen : " + Format(21.879, "N3") + " m ", lines(5))
        Finally
            ' The working directory is restored before the delete, so the folder is no longer in
            ' use when it is removed.
            Environment.CurrentDirectory = before
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
