Module Module1

    ''' <summary>
    ''' Shared form references, each Nothing until some code assigns it.
    ''' </summary>
    Friend MainForm As Frm0Main
    Friend FormSoftCost As Frm1SoftCost
    Friend FormAbout As Frm2About
    Friend FormHardCost As Frm3HardCost
    Friend FormHelp As Frm4Help
    Friend FormNewCustProj As FrmNewCustProj2

    Public cJob As String

    ''' <summary>
    ''' A figure box's amount; a blank or non-numeric box counts as 0.
    ''' </summary>
    Friend Function Amount(ByVal Box As TextBox) As Decimal
        If IsNumeric(Box.Text) = False Then Return 0
        Return CDec(Box.Text)
    End Function
End Module
