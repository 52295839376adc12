Partial Class frmSumStatistic
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblSum280 As System.Windows.Forms.Label
    Friend WithEvents lblSum21_30 As System.Windows.Forms.Label
    Friend WithEvents lblSum31_40 As System.Windows.Forms.Label
    Friend WithEvents lblSum41_50 As System.Windows.Forms.Label
    Friend WithEvents lblSum51_60 As System.Windows.Forms.Label
    Friend WithEvents lblSum61_70 As System.Windows.Forms.Label
    Friend WithEvents lblSum71_80 As System.Windows.Forms.Label
    Friend WithEvents lblSum81_90 As System.Windows.Forms.Label
    Friend WithEvents lblSum91_100 As System.Windows.Forms.Label
    Friend WithEvents lblSum101_110 As System.Windows.Forms.Label
    Friend WithEvents lblSum111_120 As System.Windows.Forms.Label
    Friend WithEvents lblSum121_130 As System.Windows.Forms.Label
    Friend WithEvents lblSum131_140 As System.Windows.Forms.Label
    Friend WithEvents lblSum141_150 As System.Windows.Forms.Label
    Friend WithEvents lblSum151_160 As System.Windows.Forms.Label
    Friend WithEvents lblSum161_170 As System.Windows.Forms.Label
    Friend WithEvents lblSum171_180 As System.Windows.Forms.Label
    Friend WithEvents lblSum181_190 As System.Windows.Forms.Label
    Friend WithEvents lblSum191_200 As System.Windows.Forms.Label
    Friend WithEvents lblSum201_210 As System.Windows.Forms.Label
    Friend WithEvents lblSum211_220 As System.Windows.Forms.Label
    Friend WithEvents lblSum221_230 As System.Windows.Forms.Label
    Friend WithEvents lblSum231_240 As System.Windows.Forms.Label
    Friend WithEvents lblSum241_250 As System.Windows.Forms.Label
    Friend WithEvents lblSum251_260 As System.Windows.Forms.Label
    Friend WithEvents lblSum261_270 As System.Windows.Forms.Label
    Friend WithEvents lblSum271_279 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnSumPercentage2 As System.Windows.Forms.Button
    Friend WithEvents lblSum_9 As System.Windows.Forms.Label
    Friend WithEvents lblSum_5 As System.Windows.Forms.Label
    Friend WithEvents lblSum_1 As System.Windows.Forms.Label
    Friend WithEvents lblSum_6 As System.Windows.Forms.Label
    Friend WithEvents lblSum_4 As System.Windows.Forms.Label
    Friend WithEvents lblSum_3 As System.Windows.Forms.Label
    Friend WithEvents lblSum_0 As System.Windows.Forms.Label
    Friend WithEvents lblSum_8 As System.Windows.Forms.Label
    Friend WithEvents lblSum_7 As System.Windows.Forms.Label
    Friend WithEvents lblSum_2 As System.Windows.Forms.Label
    Friend WithEvents lblMaxCount As System.Windows.Forms.Label
End Class
