' Stand-in for the button of a commercial control suite, which cannot be had here: a plain button.
Namespace Global.Janus.Windows.EditControls

    Public Class UIButton
        Inherits Global.System.Windows.Forms.Button
    End Class

End Namespace
