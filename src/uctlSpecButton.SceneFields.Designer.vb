Partial Class uctlSpecButton
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblUniUpCh10 As System.Windows.Forms.Label
    Friend WithEvents lblUniUpCh9 As System.Windows.Forms.Label
    Friend WithEvents lblUniUpCh8 As System.Windows.Forms.Label
    Friend WithEvents lblUniUpCh7 As System.Windows.Forms.Label
    Friend WithEvents lblUniUpCh6 As System.Windows.Forms.Label
    Friend WithEvents lblUniUpCh5 As System.Windows.Forms.Label
    Friend WithEvents lblUniUpCh4 As System.Windows.Forms.Label
    Friend WithEvents lblUniUpCh3 As System.Windows.Forms.Label
    Friend WithEvents lblUniUpCh2 As System.Windows.Forms.Label
    Friend WithEvents lblUniUpCh1 As System.Windows.Forms.Label
    Friend WithEvents lblUniUpOut As System.Windows.Forms.Label
    Friend WithEvents txtMenuSceneOut As System.Windows.Forms.TextBox
    Friend WithEvents lblSceneCh10 As System.Windows.Forms.Label
    Friend WithEvents lblSceneCh9 As System.Windows.Forms.Label
    Friend WithEvents lblSceneCh8 As System.Windows.Forms.Label
    Friend WithEvents lblSceneCh7 As System.Windows.Forms.Label
    Friend WithEvents lblSceneCh6 As System.Windows.Forms.Label
    Friend WithEvents lblSceneCh5 As System.Windows.Forms.Label
    Friend WithEvents lblSceneCh4 As System.Windows.Forms.Label
    Friend WithEvents lblSceneCh3 As System.Windows.Forms.Label
    Friend WithEvents lblSceneCh2 As System.Windows.Forms.Label
    Friend WithEvents lblSceneCh1 As System.Windows.Forms.Label
    Friend WithEvents lblSceneOut As System.Windows.Forms.Label

End Class
