Public Class DatePensionamento
    ' One stored count for each value of the flag: index 1 for True, 0 for False.
    Private NumeroFigli(1) As Integer

    Public Property NumeroFigliOpzioneDonna2023(ByVal Opzione As Boolean) As Integer
        Get
            Return NumeroFigli(If(Opzione, 1, 0))
        End Get
        Set(ByVal value As Integer)
            NumeroFigli(If(Opzione, 1, 0)) = value
        End Set
    End Property
End Class
