''' <summary>
''' Sizes a triangular loop antenna from a frequency and an apex angle through a chain of
''' numeric-control events. Changing NFreq sets NTotal, which sets NSide to a third of it. Each
''' NSide change recomputes the top side, summed length, height and guidance label. Changing NSudut
''' refreshes NCos before rerunning that NSide calculation, and BtnSave writes the current values to
''' a text file.
''' </summary>
Public Class DeltaForm

    Dim formulaTop As Double = 0.26244
    Dim formulaSide As Double = 0.36878
    Dim statusNilai As String = ""
    Dim data_cetak As String

    ''' <summary>
    ''' Target length minus computed length; positive means the loop is too short, negative too
    ''' long; set in NSide_ValueChanged and read in DeltaForm_Load.
    ''' </summary>
    Dim selisih As Double = 0.0


    Private Sub BtnNilai_Click(sender As Object, e As EventArgs)
        NCos.Value = Math.Cos(NSudut.Value * Math.PI / 180)
    End Sub

    Private Sub NFreq_ValueChanged(sender As Object, e As EventArgs) Handles NFreq.ValueChanged
        NTotal.Value = 306.3 / NFreq.Value
    End Sub

    Private Sub NCos_ValueChanged(sender As Object, e As EventArgs) Handles NCos.ValueChanged

    End Sub

    Private Sub NSudut_ValueChanged(sender As Object, e As EventArgs) Handles NSudut.ValueChanged
        NCos.Value = Math.Cos(NSudut.Value * Math.PI / 180)
        ' NSide_ValueChanged reruns with the new cosine for the same side.
        NSide_ValueChanged(NSide, EventArgs.Empty)
    End Sub

    Private Sub NSide_ValueChanged(sender As Object, e As EventArgs) Handles NSide.ValueChanged
        ' Law of cosines with two equal sides s gives top = sqrt(2s²(1 - cos)); for s = 1.021 and
        ' 60 degrees (cos 0.5) the top is also 1.021.
        NTop.Value = Math.Sqrt((NSide.Value ^ 2) + (NSide.Value ^ 2) - 2 * NSide.Value * NSide.Value * NCos.Value)
        NPanjangHitung.Value = NSide.Value * 2 + NTop.Value

        selisih = NTotal.Value - NPanjangHitung.Value

        ' An exact match falls to the Else branch, so a zero difference shows the "too long"
        ' message.
        If NPanjangHitung.Value < NTotal.Value Then
            LblPerintahSisi.Text = "Kurang Panjang " + Format(selisih, "N3") + vbNewLine + "Naikkan nilai sisi samping"
            LblPerintahSisi.ForeColor = Color.Red
            NPanjangHitung.BackColor = Color.Red
        Else
            LblPerintahSisi.Text = "Terlalu panjang " + Format(selisih, "N3") + vbNewLine + "Turunkan nilai sisi samping"
            LblPerintahSisi.ForeColor = Color.Blue
            NPanjangHitung.BackColor = Color.WhiteSmoke

        End If

        Dim HitungAtas As Double = NTop.Value / 2
        NTinggi.Value = Math.Sqrt(NSide.Value ^ 2 - HitungAtas ^ 2)

    End Sub

    Private Sub NTotal_ValueChanged(sender As Object, e As EventArgs) Handles NTotal.ValueChanged
        ' Equal thirds are the starting guess, so a total of 3.063 gives 1.021 per side.
        NSide.Value = NTotal.Value / 3

    End Sub

    Private Sub DeltaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If NPanjangHitung.Value < NTotal.Value Then
            If selisih > 0.001 Then
                NSide.Value += 0.001
            End If

        Else
            If selisih < -0.001 Then
                NSide.Value -= 0.001
            End If

        End If

    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        data_cetak = "Frekuensi            : " + Format(NFreq.Value, "N3") + " MHz " + vbNewLine
        data_cetak &= "Sudut                : " + Format(NSudut.Value, "N0") + " derajat " + vbNewLine
        data_cetak &= "Panjang Sisi Samping : " + Format(NSide.Value, "N3") + " m " + vbNewLine
        data_cetak &= "Panjang Sisi Atas    : " + Format(NTop.Value, "N3") + " m " + vbNewLine
        data_cetak &= "Tinggi Antenna       : " + Format(NTinggi.Value, "N3") + " m " + vbNewLine
        data_cetak &= "Total Panjang elemen : " + Format(NTotal.Value, "N3") + " m "

        Dim file As System.IO.StreamWriter
        ' The name is stamped to the second and written to the working directory, so two saves
        ' within one second overwrite each other.
        file = New System.IO.StreamWriter("Delta_loop-" + Format(Now, "yyyyMMdd-HHmmss") + ".txt")
        file.Write(data_cetak)
        file.Close()
    End Sub
End Class
