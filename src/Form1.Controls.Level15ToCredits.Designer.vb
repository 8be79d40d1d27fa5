Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblLevel15_4 As Label
    Friend WithEvents btnReset15 As Button
    Friend WithEvents btnNextLevel16 As Button
    Friend WithEvents lblLevel16_1 As Label
    Friend WithEvents lblLevel16_2 As Label
    Friend WithEvents lblLevel16_3 As Label
    Friend WithEvents lblLevel16_4 As Label
    Friend WithEvents btnReset16 As Button
    Friend WithEvents btnNextLevel17 As Button
    Friend WithEvents timLevel16_Tens As Timer
    Friend WithEvents btnNextLevel18 As Button
    Friend WithEvents btnReset17 As Button
    Friend WithEvents lblLevel17_1 As Label
    Friend WithEvents lblLevel17_2 As Label
    Friend WithEvents lblLevel17_3 As Label
    Friend WithEvents lblLevel17_4 As Label
    Friend WithEvents lblLevel18_1 As Label
    Friend WithEvents lblLevel18_2 As Label
    Friend WithEvents lblLevel18_3 As Label
    Friend WithEvents lblLevel18_4 As Label
    Friend WithEvents btnReset18 As Button
    Friend WithEvents btnNextLevel19 As Button
    Friend WithEvents btnReset19 As Button
    Friend WithEvents btnNextLevel20 As Button
    Friend WithEvents lblLevel19_1 As Label
    Friend WithEvents lblLevel19_2 As Label
    Friend WithEvents lblLevel19_3 As Label
    Friend WithEvents lblLevel19_4 As Label
    Friend WithEvents lblLevel20_1 As Label
    Friend WithEvents lblLevel20_2 As Label
    Friend WithEvents lblLevel20_3 As Label
    Friend WithEvents lblLevel20_4 As Label
    Friend WithEvents btnReset20 As Button
    Friend WithEvents btnFinish As Button
    Friend WithEvents lblEnd_1 As Label
    Friend WithEvents lblEnd_2 As Label
    Friend WithEvents lblEnd_3 As Label
    Friend WithEvents lblEnd_4 As Label
    Friend WithEvents timEnd As Timer
    Friend WithEvents lblGame As Label
    Friend WithEvents lblName As Label
    Friend WithEvents btnClose As Button
End Class
