''' <summary>
''' Converts a US dollar amount typed into USDText into six other currencies, one button each. Each
''' click handler passes that text to a USDto function, which multiplies it by a fixed rate, and
''' writes the result into the handler's own box. If the text cannot become a Decimal, the handler
''' empties that box instead. The handlers share only USDText as input and touch no other box, so
''' they can run in any order, and Clear empties all six result boxes.
''' </summary>
Public Class Form1
    Private Sub EuroCalc_Click(sender As Object, e As EventArgs) Handles EuroCalc.Click
        ' The text is converted to Decimal in the current culture before the call; empty or
        ' non-numeric input can't be converted and leaves the result box empty.
        Try
            EuroText.Text = USDtoEuro(USDText.Text)
        Catch ex As InvalidCastException
            EuroText.Text = String.Empty
        End Try
    End Sub
    Public Function USDtoEuro(d As Decimal) As Decimal


        ' 0.83 is a Double literal, so the product is worked out as Double and turned back into
        ' Decimal on return; for example, 100 gives 83.
        Return d * 0.83

    End Function
    Public Function USDtoEther(d As Decimal) As Decimal
        Return d * 0.00062

    End Function
    Public Function USDtoSol(d As Decimal) As Decimal
        Return d * 3.64

    End Function
    Public Function USDtoWon(d As Decimal) As Decimal
        ' Each rate is fixed inside its function; 2 dollars here gives 2 × 1119.68 = 2239.36.
        Return d * 1119.68

    End Function
    Public Function USDtoRial(d As Decimal) As Decimal
        Return d * 0.38

    End Function
    Public Function USDtoLite(d As Decimal) As Decimal
        Return d * 0.00068

    End Function

    Private Sub EtherCalc_Click(sender As Object, e As EventArgs) Handles EtherCalc.Click
        Try
            EtherText.Text = USDtoEther(USDText.Text)
        Catch ex As InvalidCastException
            EtherText.Text = String.Empty
        End Try
    End Sub

    Private Sub SolCalc_Click(sender As Object, e As EventArgs) Handles SolCalc.Click
        Try
            SolText.Text = USDtoSol(USDText.Text)
        Catch ex As InvalidCastException
            SolText.Text = String.Empty
        End Try
    End Sub

    Private Sub WonCalc_Click(sender As Object, e As EventArgs) Handles WonCalc.Click
        Try
            WonText.Text = USDtoWon(USDText.Text)
        Catch ex As InvalidCastException
            WonText.Text = String.Empty
        End Try
    End Sub

    Private Sub RialCalc_Click(sender As Object, e As EventArgs) Handles RialCalc.Click
        Try
            RialText.Text = USDtoRial(USDText.Text)
        Catch ex As InvalidCastException
            RialText.Text = String.Empty
        End Try
    End Sub

    Private Sub LiteCalc_Click(sender As Object, e As EventArgs) Handles LiteCalc.Click
        Try
            LiteText.Text = USDtoLite(USDText.Text)
        Catch ex As InvalidCastException
            LiteText.Text = String.Empty
        End Try
    End Sub

    ''' <summary>
    ''' Only the six result boxes are emptied; the dollar amount in USDText stays, so any conversion
    ''' can be rerun at once.
    ''' </summary>
    Private Sub Clear_Click(sender As Object, e As EventArgs) Handles Clear.Click
        EuroText.Text = String.Empty
        EtherText.Text = String.Empty
        SolText.Text = String.Empty
        WonText.Text = String.Empty
        RialText.Text = String.Empty
        LiteText.Text = String.Empty
    End Sub
End Class
