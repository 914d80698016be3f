Imports System.Windows.Forms
Imports IxreRa

''' <summary>The Window menu jobs of the main window: Cascade and Close All.</summary>
<Collection("Service")>
Public Class WindowJobsTests

    ''' <summary>
    ''' Opens two lists through the View menu, then checks that Cascade spreads them apart and Close
    ''' All leaves no child windows.
    ''' </summary>
    <Fact>
    Public Sub CascadeLaysTheOpenListsOutAndCloseAllClosesThem()
        IxreRa.Globals.InitialiseSystem("admin")
        Using main As New frmMain
            main.Show()
            main.ViewNationalCallTypeToolStripMenuItem.PerformClick()
            main.ViewNationalServiceToolStripMenuItem.PerformClick()
            Assert.Equal(2, main.MdiChildren.Length)
            For Each child As Form In main.MdiChildren
                ' Placing both children at the same origin means any later difference in position
                ' can only come from Cascade.
                child.Location = New Drawing.Point(0, 0)
            Next

            main.CascadeToolStripMenuItem.PerformClick()
            Assert.NotEqual(main.MdiChildren(0).Location, main.MdiChildren(1).Location)

            main.CloseAllToolStripMenuItem.PerformClick()
            ' An empty MdiChildren array shows that Close All closed every child window.
            Assert.Empty(main.MdiChildren)
        End Using
    End Sub
End Class
