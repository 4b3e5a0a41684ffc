''' <summary>
''' Starts the program on the default TypeLogin form, whose three buttons each open a modal login
''' window. Every click makes a fresh window instance, so nothing typed in one opening is kept for
''' the next.
''' </summary>
Public Class TypeLogin

#Region " SHARED MAIN METHOD "

    Public Shared Sub Main()
        ' Run returns only after this default form closes, which ends the program's message loop.
        System.Windows.Forms.Application.Run(My.Forms.TypeLogin)
    End Sub

#End Region

    ''' <summary>
    ''' Each click builds a new login window and blocks here until it closes, then disposes it.
    ''' </summary>
    Private Sub LoginDrivers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginDrivers.Click
        Dim theDrivers As New Drivers
        theDrivers.ShowDialog()
        ' A form shown with ShowDialog is hidden rather than disposed when closed, so it is
        ' released here.
        theDrivers.Dispose()
    End Sub

    Private Sub LoginMechanics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginMechanics.Click
        Dim theMechanics As New Mechanics
        theMechanics.ShowDialog()
        theMechanics.Dispose()

    End Sub

    Private Sub LoginWarehouse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginWarehouse.Click
        Dim theWarehouse As New Warehouse
        theWarehouse.ShowDialog()
        theWarehouse.Dispose()

    End Sub

End Class
