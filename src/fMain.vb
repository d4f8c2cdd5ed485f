''' <summary>
''' Converts one X-ray quantity among Bragg angle in degrees, energy in eV and wavelength in
''' Angstrom for a chosen crystal spacing. butConv_Click checks the textbox, sets the shared D_Cryst
''' from cbCryst, then routes the input by cbUnit so that energy is found first and the other two
''' values come from it. cEtoA and cAtoE need D_Cryst set before they run, while cEtoW and cWtoE use
''' only the module constants.
''' </summary>
Public Class fMain


    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cbUnit.SelectedIndex = 0
        cbCryst.SelectedIndex = 0
        D_Cryst = 0


    End Sub

    Private Sub butConv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butConv.Click

        Dim ui As Double
        Dim uo As Double

        If tbInput.Text = "" Then
            MsgBox("You must enter the value !!!", , "Error")
            Exit Sub
        ElseIf Not IsNumeric(tbInput.Text) Then
            MsgBox("Input value must be a number !!!", , "Error")
            Exit Sub
        Else
            ui = tbInput.Text
        End If

        If ui <= 0 Then
            MsgBox("Input value must be positive !!!", , "Error")
            Exit Sub

        End If


        ' D_Cryst must be set here, before the unit conversions below; for index 3 the conversions
        ' use whatever value D_Cryst holds once the modal fCrystD dialog closes.
        Select Case cbCryst.SelectedIndex
            Case 0
                D_Cryst = 3.13551
            Case 1
                D_Cryst = 1.63747
            Case 2
                D_Cryst = 1.04517
            Case 3
                Dim fCrystD As fCrystD = New fCrystD
                fCrystD.ShowDialog(Me)
                fCrystD.Dispose()
        End Select

        Select Case cbUnit.SelectedIndex
            Case 0
                lblAngle.Text = Format(ui, "###.0000")
                uo = cAtoE(ui)
                lblEnergy.Text = Format(uo, "######.00")

                lblWavelength.Text = Format(cEtoW(uo), "##.00000")

            Case 1
                lblEnergy.Text = Format(ui, "######.00")
                lblAngle.Text = Format(cEtoA(ui), "###.0000")
                lblWavelength.Text = Format(cEtoW(ui), "##.00000")

            Case 2
                lblWavelength.Text = Format(ui, "##.00000")
                uo = cWtoE(ui)
                lblEnergy.Text = Format(uo, "######.00")
                lblAngle.Text = Format(cEtoA(uo), "###.0000")

        End Select

    End Sub

    Function cEtoA(ByVal energy As Double) As Double
        Dim t As Double

        ' This is the inverse of cAtoE: sin θ = EAfactor / (2·D_Cryst·E). If that ratio is above
        ' 1, Math.Asin returns NaN.
        t = EAfactor / (2 * D_Cryst) / energy
        cEtoA = Math.Asin(t) / Math.PI * 180

    End Function

    Function cAtoE(ByVal angle As Double) As Double
        'angle need to change to be radian
        Dim t As Double

        ' For example, 30 degrees with D_Cryst 3.13551 gives sin 0.5, so energy is 12398.52 /
        ' 3.13551 ≈ 3954.23 eV.
        t = Math.Sin(angle / 180 * Math.PI)
        cAtoE = EAfactor / (2 * D_Cryst * t)

    End Function

    Function cEtoW(ByVal energy As Double) As Double
        Dim v As Double
        Dim w As Double

        'v = energy (eV) * EC / planck constant () -> unit in 1/s or Hz
        v = energy * EC / PC
        w = LV / v          'unit in m
        cEtoW = w / 1.0E-10     'unit in Angstrom

    End Function

    Function cWtoE(ByVal wave As Double) As Double

        ' This is the inverse of cEtoW: Angstrom is turned back into metres, then E = PC·LV / λ /
        ' EC.
        cWtoE = PC * LV / wave / 1.0E-10 / EC

    End Function

End Class
