Namespace gp
''' <summary>
''' The age from fromdate to todate in whole years, months and days, e.g. 31 Jan 2020 to 1 Mar 2024
''' is 4 years, 1 month and 1 day (the month from 31 Jan ends on 29 Feb).
''' </summary>
Public Class Age

    Public ReadOnly Property Years As Integer
    Public ReadOnly Property Months As Integer
    Public ReadOnly Property Days As Integer

    Public Sub New(ByVal fromdate As Date, ByVal todate As Date)
        Dim allmonths As Integer = (todate.Year - fromdate.Year) * 12 + todate.Month - fromdate.Month
        If fromdate.AddMonths(allmonths) > todate Then
            allmonths -= 1
        End If
        Years = allmonths \ 12
        Months = allmonths Mod 12
        Days = (todate - fromdate.AddMonths(allmonths)).Days
    End Sub

End Class
End Namespace
