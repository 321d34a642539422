Option Explicit
Imports System.Data.SqlServerCe
Partial Public Class Frm3HardCost
    Inherits System.Windows.Forms.Form

    Public Sub New()


        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Hides instead of disposing, so entered hard costs persist after closing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Me.Hide()
    End Sub

End Class
