''' <summary>
''' Shows the age required for a given retirement year and number of children, and the date that age
''' is reached. On load, the stored child count and retirement year fill the radio buttons and the
''' year combo box, then the result is computed. Every radio click or year change calls AggiornaData
''' again. The year handler sets EtaNecessariaBase, and AggiornaData reads it, writes the chosen
''' child count back to DatiAnagrafe.C_DatePensionamento, and fills both labels.
''' </summary>
Public Class FrmOpzioneTuttoContributivo
    ''' <summary>
    ''' Starts at 50, which matches no case in AggiornaData, so EtaNecessaria stays at 61 until a
    ''' year of 2020 or later is chosen.
    ''' </summary>
    Private EtaNecessariaBase As Integer = 50
    Private EtaNecessaria As Integer = 61

    Private Sub FrmOpzioneTuttoContributivo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True) = 0) Then
            Opz_NessunFiglio.Checked = True
        ElseIf (DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True) = 1) Then
            Opz_UN_Figlio.Checked = True
        ElseIf (DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True) = 2) Then
            Opz_DueFigli.Checked = True
        End If
        ' Any year from 2024 onward is shown as 2024.
        If (DatiAnagrafe.DataPensione.Year >= 2024) Then
            CmbAnnoPensione.Text = 2024
        Else
            CmbAnnoPensione.Text = DatiAnagrafe.DataPensione.Year.ToString()
        End If

        AggiornaData()
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub Opz_NessunFiglio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opz_NessunFiglio.Click, _
        Opz_UN_Figlio.Click, Opz_DueFigli.Click
        AggiornaData()
    End Sub

    Private Sub CmbAnnoPensione_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAnnoPensione.SelectedIndexChanged
        ' CInt throws if the combo text is not numeric.
        Dim AnnoPensione As Integer = CInt(CmbAnnoPensione.Text)
        Select Case AnnoPensione
            Case 2020
                EtaNecessariaBase = 57
            Case 2021
                EtaNecessariaBase = 58
            Case 2022
                EtaNecessariaBase = 60
            ' Years before 2020 match no case, so the previous base is kept.
            Case Is > 2022
                EtaNecessariaBase = 61
        End Select
        AggiornaData()
    End Sub

    Private Sub AggiornaData()
        ' For 57 or 58 the child count is ignored. For 60 or 61, each child lowers the age by one,
        ' so base 61 with two children gives 59. If no radio is checked, EtaNecessaria keeps its
        ' earlier value.
        Select Case EtaNecessariaBase
            Case 57, 58
                EtaNecessaria = EtaNecessariaBase
            Case 60, 61
                If (Opz_NessunFiglio.Checked) Then
                    DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True) = 0
                    EtaNecessaria = EtaNecessariaBase
                ElseIf (Opz_UN_Figlio.Checked) Then
                    DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True) = 1
                    EtaNecessaria = EtaNecessariaBase - 1
                ElseIf (Opz_DueFigli.Checked) Then
                    DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True) = 2
                    EtaNecessaria = EtaNecessariaBase - 2
                End If
        End Select

        ' A birth date of 10/03/1964 with age 59 gives 10/03/2023.
        EtiDataEta.Text = DatiAnagrafe.DataNascita.AddYears(EtaNecessaria).ToShortDateString
        EtiEtaOpzioneDonna2023.Text = CStr(EtaNecessaria)
    End Sub

End Class
