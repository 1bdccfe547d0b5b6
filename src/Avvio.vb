''' <summary>
''' Stores two command-line dates in DatiAnagrafe and runs the form; otherwise shows usage and
''' exits.
''' </summary>
Module Avvio
    Public Sub Main(ByVal args() As String)
        ' OrElse short-circuits, so args(1) is only read when two arguments exist.
        If args.Length < 2 OrElse Not IsDate(args(0)) OrElse Not IsDate(args(1)) Then
            MessageBox.Show("Uso: Pensioni2025.exe DataNascita DataPensione (es. 1963-03-10 2023-06-01)", "Pensioni 2025")
            Exit Sub
        End If
        DatiAnagrafe.DataNascita = CDate(args(0))
        DatiAnagrafe.DataPensione = CDate(args(1))
        Application.Run(New FrmOpzioneTuttoContributivo())
    End Sub
End Module
