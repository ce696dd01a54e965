Partial Public Class Guitar_Drum_Trainer_2
    Inherits System.Windows.Forms.Form

#Region "Controls"

#End Region

End Class
