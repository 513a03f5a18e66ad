Public Class VoiceForm

End Class
