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
End Module
