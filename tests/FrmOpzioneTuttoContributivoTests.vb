''' <summary>
''' Tests for FrmOpzioneTuttoContributivo that seed DatiAnagrafe with a fixed 1963 birth date, a
''' retirement date and a stored children count, then open the form. They drive its year combo,
''' children options and close button, and check the shown age and date against that birth date. The
''' count lives in shared module state, so each test sets it through Apri before opening the form.
''' </summary>
Public Class FrmOpzioneTuttoContributivoTests
    Private ReadOnly Nascita As Date = New Date(1963, 3, 10)

    ' Sets DatiAnagrafe as the start does, with the stored children count, and shows the form.
    Private Function Apri(ByVal Pensione As Date, ByVal Figli As Integer) As FrmOpzioneTuttoContributivo
        DatiAnagrafe.DataNascita = Nascita
        DatiAnagrafe.DataPensione = Pensione
        DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True) = Figli
        Dim Frm As New FrmOpzioneTuttoContributivo()
        Frm.Show()
        Return Frm
    End Function

    ''' <summary>
    ''' Checks both labels: the age as text and the birth date plus that many years, e.g. 60 gives
    ''' 10 March 2023 in short-date format.
    ''' </summary>
    Private Sub VerificaEta(ByVal Frm As FrmOpzioneTuttoContributivo, ByVal Eta As Integer)
        Assert.Equal(CStr(Eta), Frm.EtiEtaOpzioneDonna2023.Text)
        Assert.Equal(Nascita.AddYears(Eta).ToShortDateString, Frm.EtiDataEta.Text)
    End Sub

    <Fact>
    Public Sub Apertura_MostraAnnoFigliEtaEData()
        Using Frm = Apri(New Date(2026, 6, 1), 1)
            Assert.Equal("2024", Frm.CmbAnnoPensione.Text)
            Assert.True(Frm.Opz_UN_Figlio.Checked)
            VerificaEta(Frm, 60)
        End Using
    End Sub

    <Fact>
    Public Sub SceltaAnno_DaEtaBaseMenoFigliDal2022()
        Using Frm = Apri(New Date(2023, 6, 1), 2)
            ' Expected ages for combo indices 0 to 4 with two children; the age does not change at
            ' every index.
            Dim Attese() As Integer = {57, 58, 58, 59, 59}
            For Indice As Integer = 0 To 4
                Frm.CmbAnnoPensione.SelectedIndex = Indice
                VerificaEta(Frm, Attese(Indice))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SceltaFigli_AbbassaEtaESalvaConteggio()
        Using Frm = Apri(New Date(2023, 6, 1), 0)
            Frm.Opz_UN_Figlio.PerformClick()
            VerificaEta(Frm, 60)
            Assert.Equal(1, DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True))
            Frm.Opz_DueFigli.PerformClick()
            VerificaEta(Frm, 59)
            Assert.Equal(2, DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True))

            ' After moving to index 1 and choosing no children, the age rises to 58 but the stored
            ' count stays 2.
            Frm.CmbAnnoPensione.SelectedIndex = 1
            Frm.Opz_NessunFiglio.PerformClick()
            VerificaEta(Frm, 58)
            Assert.Equal(2, DatiAnagrafe.C_DatePensionamento.NumeroFigliOpzioneDonna2023(True))
        End Using
    End Sub

    <Fact>
    Public Sub Chiudi_ChiudeIlForm()
        Dim Frm = Apri(New Date(2023, 6, 1), 0)
        Frm.CmdChiudi.PerformClick()
        Assert.True(Frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub AnnoPrimaDel2020_TieneLEtaDelForm()
        ' A 2019 retirement shows year 2019 and keeps age 61 despite one child.
        Using Frm = Apri(New Date(2019, 6, 1), 1)
            Assert.Equal("2019", Frm.CmbAnnoPensione.Text)
            VerificaEta(Frm, 61)
        End Using
    End Sub
End Class
