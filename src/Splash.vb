''' <summary>
''' Shows a double-buffered splash form whose Timer1, started on load, hides it and shows Fm1 on the
''' first tick.
''' </summary>
Public Class Splash
    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.Icon = My.Resources.k225
        Me.Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Visible = False
        Fm1.Visible = True
        ' Stopping here keeps the hide-and-show swap to one tick instead of repeating every
        ' interval.
        Timer1.Stop()
    End Sub
End Class
