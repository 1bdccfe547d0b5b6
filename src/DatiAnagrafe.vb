''' <summary>
''' Shared state holding the two dates and the per-flag children counts.
''' </summary>
Public Module DatiAnagrafe
    Public DataNascita As Date
    Public DataPensione As Date
    Public C_DatePensionamento As New DatePensionamento
End Module
