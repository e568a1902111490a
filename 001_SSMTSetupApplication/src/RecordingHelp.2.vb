Partial Public Class RecordingHelp
    Inherits System.Windows.Forms.Form

End Class
