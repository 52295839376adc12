Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTwoInSameDraw))
        '
        'grpTwoInSameDraw
        '
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl26_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl26_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl26_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl26_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl26_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl26_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl26_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl26_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl26_28)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl39_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl39_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl39_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl39_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl39_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl39_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl39_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl39_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl39_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl40_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl40_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl40_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl40_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl40_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl40_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl40_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl40_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl41_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl41_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl41_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl41_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl41_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl41_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl41_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl42_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl42_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl42_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl42_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl42_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl42_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl43_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl43_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl43_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl43_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl43_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl43_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl44_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl44_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl44_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl44_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl45_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl45_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl45_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_5)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_6)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_7)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_8)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_9)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_10)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_11)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_12)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_13)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_14)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_15)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_16)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_17)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_18)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_19)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_20)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_21)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_22)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_23)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_24)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_25)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_26)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_27)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_28)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl4_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl46_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl46_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl46_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl47_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl47_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl48_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_4)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_5)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_6)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_7)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_8)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_9)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_10)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_11)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_12)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_13)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_14)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_15)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_16)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_17)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_18)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_19)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_20)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_21)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_22)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_23)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_24)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_25)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_26)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_27)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_28)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl3_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_3)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_4)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_5)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_6)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_7)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_8)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_9)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_10)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_11)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_12)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_13)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_14)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_15)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_16)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_17)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_18)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_19)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_20)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_21)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_22)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_23)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_24)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_25)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_26)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_27)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_28)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl2_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_2)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_3)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_4)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_5)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_6)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_7)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_8)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_9)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_10)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_11)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_12)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_13)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_14)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_15)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_16)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_17)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_18)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_19)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_20)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_21)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_22)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_23)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_24)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_25)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_26)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_27)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_28)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl1_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl45_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl44_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl42_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl41_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl40_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl39_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl38_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl37_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl36_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl35_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl34_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl33_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl32_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl31_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl30_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl29_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl28_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl27_28)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl26_27)
        Me.grpTwoInSameDraw.Controls.Add(Me.lblRed)
        Me.grpTwoInSameDraw.Controls.Add(Me.opt49)
        Me.grpTwoInSameDraw.Controls.Add(Me.opt36)
        Me.grpTwoInSameDraw.Controls.Add(Me.opt47)
        Me.grpTwoInSameDraw.Controls.Add(Me.opt45)
        Me.grpTwoInSameDraw.Controls.Add(Me.opt42)
        Me.grpTwoInSameDraw.Controls.Add(Me.opt40)
        Me.grpTwoInSameDraw.Controls.Add(Me.optAllYear)
        Me.grpTwoInSameDraw.Controls.Add(Me.optLastSomething)
        Me.grpTwoInSameDraw.Controls.Add(Me.nudCountTotal)
        Me.grpTwoInSameDraw.Controls.Add(Me.nudLastSomething)
        Me.grpTwoInSameDraw.Controls.Add(Me.optOneYear)
        Me.grpTwoInSameDraw.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpTwoInSameDraw.ForeColor = System.Drawing.Color.Blue
        Me.grpTwoInSameDraw.Location = New System.Drawing.Point(8, 7)
        Me.grpTwoInSameDraw.Name = "grpTwoInSameDraw"
        Me.grpTwoInSameDraw.Size = New System.Drawing.Size(1248, 413)
        Me.grpTwoInSameDraw.TabIndex = 386
        Me.grpTwoInSameDraw.TabStop = False
        Me.grpTwoInSameDraw.Text = "49 時期 同期開出次數"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1139, 388)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 22)
        Me.Label1.TabIndex = 390
        Me.Label1.Text = "為最佳組合"
        '
        'lbl24_25
        '
        Me.lbl24_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_25.ForeColor = System.Drawing.Color.Black
        Me.lbl24_25.Location = New System.Drawing.Point(600, 350)
        Me.lbl24_25.Name = "lbl24_25"
        Me.lbl24_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_25.TabIndex = 394
        Me.lbl24_25.Tag = ""
        Me.lbl24_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOneYear
        '
        Me.btnOneYear.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnOneYear.BackColor = System.Drawing.Color.Silver
        Me.btnOneYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnOneYear.ForeColor = System.Drawing.Color.Black
        Me.btnOneYear.Location = New System.Drawing.Point(399, 385)
        Me.btnOneYear.Name = "btnOneYear"
        Me.btnOneYear.Size = New System.Drawing.Size(45, 21)
        Me.btnOneYear.TabIndex = 399
        Me.btnOneYear.Text = "1976"
        Me.btnOneYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOneYear.UseVisualStyleBackColor = True
        '
        'btnLastSomething
        '
        Me.btnLastSomething.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnLastSomething.BackColor = System.Drawing.Color.Silver
        Me.btnLastSomething.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnLastSomething.ForeColor = System.Drawing.Color.Black
        Me.btnLastSomething.Location = New System.Drawing.Point(461, 385)
        Me.btnLastSomething.Name = "btnLastSomething"
        Me.btnLastSomething.Size = New System.Drawing.Size(73, 21)
        Me.btnLastSomething.TabIndex = 398
        Me.btnLastSomething.Text = "近1期"
        Me.btnLastSomething.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLastSomething.UseVisualStyleBackColor = True
        '
        'img1_left
        '
        Me.img1_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img1_left.Image = CType(resources.GetObject("img1_left.Image"), System.Drawing.Image)
        Me.img1_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img1_left.Location = New System.Drawing.Point(8, 28)
        Me.img1_left.Name = "img1_left"
        Me.img1_left.Size = New System.Drawing.Size(18, 16)
        Me.img1_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img1_left.TabIndex = 345
        Me.img1_left.TabStop = False
        '
        'img2_left
        '
        Me.img2_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img2_left.Image = CType(resources.GetObject("img2_left.Image"), System.Drawing.Image)
        Me.img2_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img2_left.Location = New System.Drawing.Point(8, 42)
        Me.img2_left.Name = "img2_left"
        Me.img2_left.Size = New System.Drawing.Size(18, 16)
        Me.img2_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img2_left.TabIndex = 350
        Me.img2_left.TabStop = False
        '
        'img3_left
        '
        Me.img3_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img3_left.Image = CType(resources.GetObject("img3_left.Image"), System.Drawing.Image)
        Me.img3_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img3_left.Location = New System.Drawing.Point(8, 56)
        Me.img3_left.Name = "img3_left"
        Me.img3_left.Size = New System.Drawing.Size(18, 16)
        Me.img3_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img3_left.TabIndex = 349
        Me.img3_left.TabStop = False
        '
        'img4_left
        '
        Me.img4_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img4_left.Image = CType(resources.GetObject("img4_left.Image"), System.Drawing.Image)
        Me.img4_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img4_left.Location = New System.Drawing.Point(8, 70)
        Me.img4_left.Name = "img4_left"
        Me.img4_left.Size = New System.Drawing.Size(18, 16)
        Me.img4_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img4_left.TabIndex = 348
        Me.img4_left.TabStop = False
        '
        'img5_left
        '
        Me.img5_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img5_left.Image = CType(resources.GetObject("img5_left.Image"), System.Drawing.Image)
        Me.img5_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img5_left.Location = New System.Drawing.Point(8, 84)
        Me.img5_left.Name = "img5_left"
        Me.img5_left.Size = New System.Drawing.Size(18, 16)
        Me.img5_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img5_left.TabIndex = 347
        Me.img5_left.TabStop = False
        '
        'img6_left
        '
        Me.img6_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img6_left.Image = CType(resources.GetObject("img6_left.Image"), System.Drawing.Image)
        Me.img6_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img6_left.Location = New System.Drawing.Point(8, 98)
        Me.img6_left.Name = "img6_left"
        Me.img6_left.Size = New System.Drawing.Size(18, 16)
        Me.img6_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img6_left.TabIndex = 346
        Me.img6_left.TabStop = False
        '
        'img7_left
        '
        Me.img7_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img7_left.Image = CType(resources.GetObject("img7_left.Image"), System.Drawing.Image)
        Me.img7_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img7_left.Location = New System.Drawing.Point(8, 112)
        Me.img7_left.Name = "img7_left"
        Me.img7_left.Size = New System.Drawing.Size(18, 16)
        Me.img7_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img7_left.TabIndex = 386
        Me.img7_left.TabStop = False
        '
        'img8_left
        '
        Me.img8_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img8_left.Image = CType(resources.GetObject("img8_left.Image"), System.Drawing.Image)
        Me.img8_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img8_left.Location = New System.Drawing.Point(8, 126)
        Me.img8_left.Name = "img8_left"
        Me.img8_left.Size = New System.Drawing.Size(18, 16)
        Me.img8_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img8_left.TabIndex = 354
        Me.img8_left.TabStop = False
        '
        'img9_left
        '
        Me.img9_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img9_left.Image = CType(resources.GetObject("img9_left.Image"), System.Drawing.Image)
        Me.img9_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img9_left.Location = New System.Drawing.Point(8, 140)
        Me.img9_left.Name = "img9_left"
        Me.img9_left.Size = New System.Drawing.Size(18, 16)
        Me.img9_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img9_left.TabIndex = 353
        Me.img9_left.TabStop = False
        '
        'img10_left
        '
        Me.img10_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img10_left.Image = CType(resources.GetObject("img10_left.Image"), System.Drawing.Image)
        Me.img10_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img10_left.Location = New System.Drawing.Point(8, 154)
        Me.img10_left.Name = "img10_left"
        Me.img10_left.Size = New System.Drawing.Size(18, 16)
        Me.img10_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img10_left.TabIndex = 352
        Me.img10_left.TabStop = False
        '
        'img11_left
        '
        Me.img11_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img11_left.Image = CType(resources.GetObject("img11_left.Image"), System.Drawing.Image)
        Me.img11_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img11_left.Location = New System.Drawing.Point(8, 168)
        Me.img11_left.Name = "img11_left"
        Me.img11_left.Size = New System.Drawing.Size(18, 16)
        Me.img11_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img11_left.TabIndex = 351
        Me.img11_left.TabStop = False
        '
        'img12_left
        '
        Me.img12_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img12_left.Image = CType(resources.GetObject("img12_left.Image"), System.Drawing.Image)
        Me.img12_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img12_left.Location = New System.Drawing.Point(8, 182)
        Me.img12_left.Name = "img12_left"
        Me.img12_left.Size = New System.Drawing.Size(18, 16)
        Me.img12_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img12_left.TabIndex = 372
        Me.img12_left.TabStop = False
        '
        'img13_left
        '
        Me.img13_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img13_left.Image = CType(resources.GetObject("img13_left.Image"), System.Drawing.Image)
        Me.img13_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img13_left.Location = New System.Drawing.Point(8, 196)
        Me.img13_left.Name = "img13_left"
        Me.img13_left.Size = New System.Drawing.Size(18, 16)
        Me.img13_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img13_left.TabIndex = 378
        Me.img13_left.TabStop = False
        '
        'img14_left
        '
        Me.img14_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img14_left.Image = CType(resources.GetObject("img14_left.Image"), System.Drawing.Image)
        Me.img14_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img14_left.Location = New System.Drawing.Point(8, 210)
        Me.img14_left.Name = "img14_left"
        Me.img14_left.Size = New System.Drawing.Size(18, 16)
        Me.img14_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img14_left.TabIndex = 377
        Me.img14_left.TabStop = False
        '
        'img15_left
        '
        Me.img15_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img15_left.Image = CType(resources.GetObject("img15_left.Image"), System.Drawing.Image)
        Me.img15_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img15_left.Location = New System.Drawing.Point(8, 224)
        Me.img15_left.Name = "img15_left"
        Me.img15_left.Size = New System.Drawing.Size(18, 16)
        Me.img15_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img15_left.TabIndex = 376
        Me.img15_left.TabStop = False
        '
        'img16_left
        '
        Me.img16_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img16_left.Image = CType(resources.GetObject("img16_left.Image"), System.Drawing.Image)
        Me.img16_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img16_left.Location = New System.Drawing.Point(8, 238)
        Me.img16_left.Name = "img16_left"
        Me.img16_left.Size = New System.Drawing.Size(18, 16)
        Me.img16_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img16_left.TabIndex = 375
        Me.img16_left.TabStop = False
        '
        'img17_left
        '
        Me.img17_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img17_left.Image = CType(resources.GetObject("img17_left.Image"), System.Drawing.Image)
        Me.img17_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img17_left.Location = New System.Drawing.Point(8, 252)
        Me.img17_left.Name = "img17_left"
        Me.img17_left.Size = New System.Drawing.Size(18, 16)
        Me.img17_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img17_left.TabIndex = 367
        Me.img17_left.TabStop = False
        '
        'img18_left
        '
        Me.img18_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img18_left.Image = CType(resources.GetObject("img18_left.Image"), System.Drawing.Image)
        Me.img18_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img18_left.Location = New System.Drawing.Point(8, 266)
        Me.img18_left.Name = "img18_left"
        Me.img18_left.Size = New System.Drawing.Size(18, 16)
        Me.img18_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img18_left.TabIndex = 365
        Me.img18_left.TabStop = False
        '
        'img19_left
        '
        Me.img19_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img19_left.Image = CType(resources.GetObject("img19_left.Image"), System.Drawing.Image)
        Me.img19_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img19_left.Location = New System.Drawing.Point(8, 280)
        Me.img19_left.Name = "img19_left"
        Me.img19_left.Size = New System.Drawing.Size(18, 16)
        Me.img19_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img19_left.TabIndex = 364
        Me.img19_left.TabStop = False
        '
        'img20_left
        '
        Me.img20_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img20_left.Image = CType(resources.GetObject("img20_left.Image"), System.Drawing.Image)
        Me.img20_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img20_left.Location = New System.Drawing.Point(8, 294)
        Me.img20_left.Name = "img20_left"
        Me.img20_left.Size = New System.Drawing.Size(18, 16)
        Me.img20_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img20_left.TabIndex = 370
        Me.img20_left.TabStop = False
        '
        'img21_left
        '
        Me.img21_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img21_left.Image = CType(resources.GetObject("img21_left.Image"), System.Drawing.Image)
        Me.img21_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img21_left.Location = New System.Drawing.Point(8, 308)
        Me.img21_left.Name = "img21_left"
        Me.img21_left.Size = New System.Drawing.Size(18, 16)
        Me.img21_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img21_left.TabIndex = 369
        Me.img21_left.TabStop = False
        '
        'img22_left
        '
        Me.img22_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img22_left.Image = CType(resources.GetObject("img22_left.Image"), System.Drawing.Image)
        Me.img22_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img22_left.Location = New System.Drawing.Point(8, 322)
        Me.img22_left.Name = "img22_left"
        Me.img22_left.Size = New System.Drawing.Size(18, 16)
        Me.img22_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img22_left.TabIndex = 360
        Me.img22_left.TabStop = False
        '
        'img23_left
        '
        Me.img23_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img23_left.Image = CType(resources.GetObject("img23_left.Image"), System.Drawing.Image)
        Me.img23_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img23_left.Location = New System.Drawing.Point(8, 336)
        Me.img23_left.Name = "img23_left"
        Me.img23_left.Size = New System.Drawing.Size(18, 16)
        Me.img23_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img23_left.TabIndex = 363
        Me.img23_left.TabStop = False
        '
        'img24_left
        '
        Me.img24_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img24_left.Image = CType(resources.GetObject("img24_left.Image"), System.Drawing.Image)
        Me.img24_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img24_left.Location = New System.Drawing.Point(8, 350)
        Me.img24_left.Name = "img24_left"
        Me.img24_left.Size = New System.Drawing.Size(18, 16)
        Me.img24_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img24_left.TabIndex = 362
        Me.img24_left.TabStop = False
        '
        'img25_left
        '
        Me.img25_left.Cursor = System.Windows.Forms.Cursors.Default
        Me.img25_left.Image = CType(resources.GetObject("img25_left.Image"), System.Drawing.Image)
        Me.img25_left.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img25_left.Location = New System.Drawing.Point(8, 364)
        Me.img25_left.Name = "img25_left"
        Me.img25_left.Size = New System.Drawing.Size(18, 16)
        Me.img25_left.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img25_left.TabIndex = 361
        Me.img25_left.TabStop = False
        '
        'lbl25_26
        '
        Me.lbl25_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_26.ForeColor = System.Drawing.Color.Black
        Me.lbl25_26.Location = New System.Drawing.Point(576, 364)
        Me.lbl25_26.Name = "lbl25_26"
        Me.lbl25_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_26.TabIndex = 394
        Me.lbl25_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_27
        '
        Me.lbl25_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class
