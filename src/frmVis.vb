''' <summary>
''' The visualisation window: the live left and right levels of the stream being played, as two
''' bars refreshed by a timer. With nothing playing both bars are empty.
''' </summary>
Public Class frmVis
    Inherits System.Windows.Forms.Form

    Friend WithEvents pgbLeft As New ProgressBar
    Friend WithEvents pgbRight As New ProgressBar
    Friend WithEvents tmrVis As New Timer
    ''' <summary>
    ''' Gives the handle of the stream being played, whose levels are shown.
    ''' </summary>
    Friend Channel As Func(Of Integer)

    Public Sub New()
        MyBase.New()
        Me.Text = "Vis: left and right levels"
        Me.ClientSize = New Size(320, 64)
        pgbLeft.SetBounds(8, 8, 304, 20)
        pgbRight.SetBounds(8, 36, 304, 20)
        pgbLeft.Maximum = 32768
        pgbRight.Maximum = 32768
        Me.Controls.Add(pgbLeft)
        Me.Controls.Add(pgbRight)
        tmrVis.Interval = 50
        tmrVis.Enabled = True
    End Sub

    Private Sub tmrVis_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrVis.Tick
        ' The level holds the left peak in its low word and the right peak in its high word.
        Dim level As Integer = BassLib2.Bass.BASS_ChannelGetLevel(Channel())
        pgbLeft.Value = level And &HFFFF
        pgbRight.Value = (level >> 16) And &HFFFF
    End Sub

    Private Sub frmVis_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        tmrVis.Dispose()
    End Sub
End Class
