Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTwoInSameDraw))
        Me.lbl39_43 = New System.Windows.Forms.Label
        Me.lbl39_42 = New System.Windows.Forms.Label
        Me.lbl39_41 = New System.Windows.Forms.Label
        Me.lbl40_49 = New System.Windows.Forms.Label
        Me.lbl40_48 = New System.Windows.Forms.Label
        Me.lbl40_47 = New System.Windows.Forms.Label
        Me.lbl40_46 = New System.Windows.Forms.Label
        Me.lbl40_45 = New System.Windows.Forms.Label
        Me.lbl40_44 = New System.Windows.Forms.Label
        Me.lbl40_43 = New System.Windows.Forms.Label
        Me.lbl40_42 = New System.Windows.Forms.Label
        Me.lbl41_49 = New System.Windows.Forms.Label
        Me.lbl41_48 = New System.Windows.Forms.Label
        Me.lbl41_47 = New System.Windows.Forms.Label
        Me.lbl41_46 = New System.Windows.Forms.Label
        Me.lbl41_45 = New System.Windows.Forms.Label
        Me.lbl41_44 = New System.Windows.Forms.Label
        Me.lbl41_43 = New System.Windows.Forms.Label
        Me.lbl42_49 = New System.Windows.Forms.Label
        Me.lbl42_48 = New System.Windows.Forms.Label
        Me.lbl42_47 = New System.Windows.Forms.Label
        Me.lbl42_46 = New System.Windows.Forms.Label
        Me.lbl42_45 = New System.Windows.Forms.Label
        Me.lbl42_44 = New System.Windows.Forms.Label
        Me.lbl43_49 = New System.Windows.Forms.Label
        Me.lbl43_48 = New System.Windows.Forms.Label
        Me.lbl43_47 = New System.Windows.Forms.Label
        Me.lbl43_46 = New System.Windows.Forms.Label
        Me.lbl43_45 = New System.Windows.Forms.Label
        Me.lbl43_44 = New System.Windows.Forms.Label
        Me.lbl44_49 = New System.Windows.Forms.Label
        Me.lbl44_48 = New System.Windows.Forms.Label
        Me.lbl44_47 = New System.Windows.Forms.Label
        Me.lbl44_46 = New System.Windows.Forms.Label
        Me.lbl45_49 = New System.Windows.Forms.Label
        Me.lbl45_48 = New System.Windows.Forms.Label
        Me.lbl45_47 = New System.Windows.Forms.Label
        Me.lbl4_5 = New System.Windows.Forms.Label
        Me.lbl4_6 = New System.Windows.Forms.Label
        Me.lbl4_7 = New System.Windows.Forms.Label
        Me.lbl4_8 = New System.Windows.Forms.Label
        Me.lbl4_9 = New System.Windows.Forms.Label
        Me.lbl4_10 = New System.Windows.Forms.Label
        Me.lbl4_11 = New System.Windows.Forms.Label
        Me.lbl4_12 = New System.Windows.Forms.Label
        Me.lbl4_13 = New System.Windows.Forms.Label
        Me.lbl4_14 = New System.Windows.Forms.Label
        Me.lbl4_15 = New System.Windows.Forms.Label
        Me.lbl4_16 = New System.Windows.Forms.Label
        Me.lbl4_17 = New System.Windows.Forms.Label
        Me.lbl4_18 = New System.Windows.Forms.Label
        Me.lbl4_19 = New System.Windows.Forms.Label
        Me.lbl4_20 = New System.Windows.Forms.Label
        Me.lbl4_21 = New System.Windows.Forms.Label
        Me.lbl4_22 = New System.Windows.Forms.Label
        Me.lbl4_23 = New System.Windows.Forms.Label
        Me.lbl4_24 = New System.Windows.Forms.Label
        Me.lbl4_25 = New System.Windows.Forms.Label
        Me.lbl4_26 = New System.Windows.Forms.Label
        Me.lbl4_27 = New System.Windows.Forms.Label
        Me.lbl4_28 = New System.Windows.Forms.Label
        Me.lbl4_29 = New System.Windows.Forms.Label
        Me.lbl4_30 = New System.Windows.Forms.Label
        Me.lbl4_31 = New System.Windows.Forms.Label
        Me.lbl4_32 = New System.Windows.Forms.Label
        Me.lbl4_33 = New System.Windows.Forms.Label
        Me.lbl4_34 = New System.Windows.Forms.Label
        Me.lbl4_35 = New System.Windows.Forms.Label
        Me.lbl4_36 = New System.Windows.Forms.Label
        Me.lbl4_37 = New System.Windows.Forms.Label
        Me.lbl4_38 = New System.Windows.Forms.Label
        Me.lbl4_39 = New System.Windows.Forms.Label
        Me.lbl4_40 = New System.Windows.Forms.Label
        Me.lbl4_41 = New System.Windows.Forms.Label
        Me.lbl4_42 = New System.Windows.Forms.Label
        Me.lbl4_43 = New System.Windows.Forms.Label
        Me.lbl4_44 = New System.Windows.Forms.Label
        Me.lbl4_45 = New System.Windows.Forms.Label
        Me.lbl4_46 = New System.Windows.Forms.Label
        Me.lbl4_47 = New System.Windows.Forms.Label
        Me.lbl4_48 = New System.Windows.Forms.Label
        Me.lbl4_49 = New System.Windows.Forms.Label
        Me.lbl46_49 = New System.Windows.Forms.Label
        Me.lbl46_48 = New System.Windows.Forms.Label
        Me.lbl46_47 = New System.Windows.Forms.Label
        Me.lbl47_49 = New System.Windows.Forms.Label
        Me.lbl47_48 = New System.Windows.Forms.Label
        Me.lbl48_49 = New System.Windows.Forms.Label
        Me.lbl3_4 = New System.Windows.Forms.Label
        Me.lbl3_5 = New System.Windows.Forms.Label
        Me.lbl3_6 = New System.Windows.Forms.Label
        Me.lbl3_7 = New System.Windows.Forms.Label
        Me.lbl3_8 = New System.Windows.Forms.Label
        Me.lbl3_9 = New System.Windows.Forms.Label
        Me.lbl3_10 = New System.Windows.Forms.Label
        Me.lbl3_11 = New System.Windows.Forms.Label
        Me.lbl3_12 = New System.Windows.Forms.Label
        Me.lbl3_13 = New System.Windows.Forms.Label
        Me.lbl3_14 = New System.Windows.Forms.Label
        Me.lbl3_15 = New System.Windows.Forms.Label
        Me.lbl3_16 = New System.Windows.Forms.Label
        Me.lbl3_17 = New System.Windows.Forms.Label
        Me.lbl3_18 = New System.Windows.Forms.Label
        Me.lbl3_19 = New System.Windows.Forms.Label
        Me.lbl3_20 = New System.Windows.Forms.Label
        Me.lbl3_21 = New System.Windows.Forms.Label
        Me.lbl3_22 = New System.Windows.Forms.Label
        Me.lbl3_23 = New System.Windows.Forms.Label
        Me.lbl3_24 = New System.Windows.Forms.Label
        Me.lbl3_25 = New System.Windows.Forms.Label
        Me.lbl3_26 = New System.Windows.Forms.Label
        Me.lbl3_27 = New System.Windows.Forms.Label
        Me.lbl3_28 = New System.Windows.Forms.Label
        Me.lbl3_29 = New System.Windows.Forms.Label
        Me.lbl3_30 = New System.Windows.Forms.Label
        Me.lbl3_31 = New System.Windows.Forms.Label
        Me.lbl3_32 = New System.Windows.Forms.Label
        Me.lbl3_33 = New System.Windows.Forms.Label
        Me.lbl3_34 = New System.Windows.Forms.Label
        Me.lbl3_35 = New System.Windows.Forms.Label
        Me.lbl3_36 = New System.Windows.Forms.Label
        Me.lbl3_37 = New System.Windows.Forms.Label
        Me.lbl3_38 = New System.Windows.Forms.Label
        Me.lbl3_39 = New System.Windows.Forms.Label
        Me.lbl3_40 = New System.Windows.Forms.Label
        Me.lbl3_41 = New System.Windows.Forms.Label
        Me.lbl3_42 = New System.Windows.Forms.Label
        Me.lbl3_43 = New System.Windows.Forms.Label
        Me.lbl3_44 = New System.Windows.Forms.Label
        Me.lbl3_45 = New System.Windows.Forms.Label
        Me.lbl3_46 = New System.Windows.Forms.Label
        Me.lbl3_47 = New System.Windows.Forms.Label
        Me.lbl3_48 = New System.Windows.Forms.Label
        Me.lbl3_49 = New System.Windows.Forms.Label
        Me.lbl2_3 = New System.Windows.Forms.Label
        Me.lbl2_4 = New System.Windows.Forms.Label
        Me.lbl2_5 = New System.Windows.Forms.Label
        Me.lbl2_6 = New System.Windows.Forms.Label
        Me.lbl2_7 = New System.Windows.Forms.Label
        Me.lbl2_8 = New System.Windows.Forms.Label
        Me.lbl2_9 = New System.Windows.Forms.Label
        Me.lbl2_10 = New System.Windows.Forms.Label
        Me.lbl2_11 = New System.Windows.Forms.Label
        Me.lbl2_12 = New System.Windows.Forms.Label
        Me.lbl2_13 = New System.Windows.Forms.Label
        Me.lbl2_14 = New System.Windows.Forms.Label
        Me.lbl2_15 = New System.Windows.Forms.Label
        Me.lbl2_16 = New System.Windows.Forms.Label
        Me.lbl2_17 = New System.Windows.Forms.Label
        Me.lbl2_18 = New System.Windows.Forms.Label
        Me.lbl2_19 = New System.Windows.Forms.Label
        Me.lbl2_20 = New System.Windows.Forms.Label
        Me.lbl2_21 = New System.Windows.Forms.Label
        Me.lbl2_22 = New System.Windows.Forms.Label
        Me.lbl2_23 = New System.Windows.Forms.Label
        Me.lbl2_24 = New System.Windows.Forms.Label
        Me.lbl2_25 = New System.Windows.Forms.Label
        Me.lbl2_26 = New System.Windows.Forms.Label
        Me.lbl2_27 = New System.Windows.Forms.Label
        Me.lbl2_28 = New System.Windows.Forms.Label
        Me.lbl2_29 = New System.Windows.Forms.Label
        Me.lbl2_30 = New System.Windows.Forms.Label
        Me.lbl2_31 = New System.Windows.Forms.Label
        Me.lbl2_32 = New System.Windows.Forms.Label
        Me.lbl2_33 = New System.Windows.Forms.Label
        Me.lbl2_34 = New System.Windows.Forms.Label
        Me.lbl2_35 = New System.Windows.Forms.Label
        Me.lbl2_36 = New System.Windows.Forms.Label
        Me.lbl2_37 = New System.Windows.Forms.Label
        Me.lbl2_38 = New System.Windows.Forms.Label
        Me.lbl2_39 = New System.Windows.Forms.Label
        Me.lbl2_40 = New System.Windows.Forms.Label
        Me.lbl2_41 = New System.Windows.Forms.Label
        Me.lbl2_42 = New System.Windows.Forms.Label
        Me.lbl2_43 = New System.Windows.Forms.Label
        Me.lbl2_44 = New System.Windows.Forms.Label
        Me.lbl2_45 = New System.Windows.Forms.Label
        Me.lbl2_46 = New System.Windows.Forms.Label
        Me.lbl2_47 = New System.Windows.Forms.Label
        Me.lbl2_48 = New System.Windows.Forms.Label
        Me.lbl2_49 = New System.Windows.Forms.Label
        Me.lbl1_2 = New System.Windows.Forms.Label
        Me.lbl1_3 = New System.Windows.Forms.Label
        Me.lbl1_4 = New System.Windows.Forms.Label
        Me.lbl1_5 = New System.Windows.Forms.Label
        Me.lbl1_6 = New System.Windows.Forms.Label
        Me.lbl1_7 = New System.Windows.Forms.Label
        Me.lbl1_8 = New System.Windows.Forms.Label
        Me.lbl1_9 = New System.Windows.Forms.Label
        Me.lbl1_10 = New System.Windows.Forms.Label
        Me.lbl1_11 = New System.Windows.Forms.Label
        Me.lbl1_12 = New System.Windows.Forms.Label
        Me.lbl1_13 = New System.Windows.Forms.Label
        Me.lbl1_14 = New System.Windows.Forms.Label
        Me.lbl1_15 = New System.Windows.Forms.Label
        Me.lbl1_16 = New System.Windows.Forms.Label
        Me.lbl1_17 = New System.Windows.Forms.Label
        Me.lbl1_18 = New System.Windows.Forms.Label
        Me.lbl1_19 = New System.Windows.Forms.Label
        Me.lbl1_20 = New System.Windows.Forms.Label
        Me.lbl1_21 = New System.Windows.Forms.Label
        Me.lbl1_22 = New System.Windows.Forms.Label
        Me.lbl1_23 = New System.Windows.Forms.Label
        Me.lbl1_24 = New System.Windows.Forms.Label
        Me.lbl1_25 = New System.Windows.Forms.Label
        Me.lbl1_26 = New System.Windows.Forms.Label
        Me.lbl1_27 = New System.Windows.Forms.Label
        Me.lbl1_28 = New System.Windows.Forms.Label
        Me.lbl1_29 = New System.Windows.Forms.Label
        Me.lbl1_30 = New System.Windows.Forms.Label
        Me.lbl1_31 = New System.Windows.Forms.Label
        Me.lbl1_32 = New System.Windows.Forms.Label
        Me.lbl1_33 = New System.Windows.Forms.Label
        Me.lbl1_34 = New System.Windows.Forms.Label
        Me.lbl1_35 = New System.Windows.Forms.Label
        Me.lbl1_36 = New System.Windows.Forms.Label
        Me.lbl1_37 = New System.Windows.Forms.Label
        Me.lbl1_38 = New System.Windows.Forms.Label
        Me.lbl1_39 = New System.Windows.Forms.Label
        Me.lbl1_40 = New System.Windows.Forms.Label
        Me.lbl1_41 = New System.Windows.Forms.Label
        Me.lbl1_42 = New System.Windows.Forms.Label
        Me.lbl1_43 = New System.Windows.Forms.Label
        Me.lbl1_44 = New System.Windows.Forms.Label
        Me.lbl1_45 = New System.Windows.Forms.Label
        Me.lbl1_46 = New System.Windows.Forms.Label
        Me.lbl1_47 = New System.Windows.Forms.Label
        Me.lbl1_48 = New System.Windows.Forms.Label
        Me.lbl1_49 = New System.Windows.Forms.Label
        Me.lbl45_46 = New System.Windows.Forms.Label
        Me.lbl44_45 = New System.Windows.Forms.Label
        Me.lbl42_43 = New System.Windows.Forms.Label
        Me.lbl41_42 = New System.Windows.Forms.Label
        Me.lbl40_41 = New System.Windows.Forms.Label
        Me.lbl39_40 = New System.Windows.Forms.Label
        Me.lbl38_39 = New System.Windows.Forms.Label
        Me.lbl37_38 = New System.Windows.Forms.Label
        Me.lbl36_37 = New System.Windows.Forms.Label
        Me.lbl35_36 = New System.Windows.Forms.Label
        Me.lbl34_35 = New System.Windows.Forms.Label
        Me.lbl33_34 = New System.Windows.Forms.Label
        Me.lbl32_33 = New System.Windows.Forms.Label
        Me.lbl31_32 = New System.Windows.Forms.Label
        Me.lbl30_31 = New System.Windows.Forms.Label
        Me.lbl29_30 = New System.Windows.Forms.Label
        Me.lbl28_29 = New System.Windows.Forms.Label
        Me.lbl27_28 = New System.Windows.Forms.Label
        Me.lbl26_27 = New System.Windows.Forms.Label
        Me.lblRed = New System.Windows.Forms.Label
        Me.opt49 = New System.Windows.Forms.RadioButton
        Me.opt36 = New System.Windows.Forms.RadioButton
        Me.opt47 = New System.Windows.Forms.RadioButton
        Me.opt45 = New System.Windows.Forms.RadioButton
        Me.opt42 = New System.Windows.Forms.RadioButton
        Me.opt40 = New System.Windows.Forms.RadioButton
        Me.optAllYear = New System.Windows.Forms.RadioButton
        Me.optLastSomething = New System.Windows.Forms.RadioButton
        Me.nudCountTotal = New System.Windows.Forms.NumericUpDown
        Me.nudLastSomething = New System.Windows.Forms.NumericUpDown
        Me.optOneYear = New System.Windows.Forms.RadioButton
        CType(Me.img25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTwoInSameDraw.SuspendLayout()
        CType(Me.img1_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img2_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img3_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img4_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img5_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img6_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img7_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img8_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img9_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img10_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img11_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img12_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img13_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img14_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img15_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img16_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img17_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img18_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img19_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img20_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img21_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img22_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img23_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img24_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img25_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img49_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img48_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img47_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img46_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img45_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img44_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img43_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img42_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img41_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img40_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img37_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img36_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img35_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img34_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img33_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img32_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img31_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img30_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img29_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img28_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img27_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img26_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img39_right, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img27_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img28_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img29_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img30_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img31_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img32_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img33_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img34_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img35_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img36_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img37_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img38_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img39_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img40_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img41_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img42_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img43_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img44_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img45_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img46_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img47_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img48_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img49_bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCountTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLastSomething, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'img25
        '
        Me.img25.Cursor = System.Windows.Forms.Cursors.Default
        Me.img25.Image = CType(resources.GetObject("img25.Image"), System.Drawing.Image)
        Me.img25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img25.Location = New System.Drawing.Point(604, 14)
        Me.img25.Name = "img25"
        Me.img25.Size = New System.Drawing.Size(18, 16)
        Me.img25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img25.TabIndex = 361
        Me.img25.TabStop = False
        '
        'img22
        '
        Me.img22.Cursor = System.Windows.Forms.Cursors.Default
        Me.img22.Image = CType(resources.GetObject("img22.Image"), System.Drawing.Image)
        Me.img22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img22.Location = New System.Drawing.Point(676, 14)
        Me.img22.Name = "img22"
        Me.img22.Size = New System.Drawing.Size(18, 16)
        Me.img22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img22.TabIndex = 360
        Me.img22.TabStop = False
        '
        'img21
        '
        Me.img21.Cursor = System.Windows.Forms.Cursors.Default
        Me.img21.Image = CType(resources.GetObject("img21.Image"), System.Drawing.Image)
        Me.img21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img21.Location = New System.Drawing.Point(700, 14)
        Me.img21.Name = "img21"
        Me.img21.Size = New System.Drawing.Size(18, 16)
        Me.img21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img21.TabIndex = 369
        Me.img21.TabStop = False
        '
        'img17
        '
        Me.img17.Cursor = System.Windows.Forms.Cursors.Default
        Me.img17.Image = CType(resources.GetObject("img17.Image"), System.Drawing.Image)
        Me.img17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img17.Location = New System.Drawing.Point(796, 14)
        Me.img17.Name = "img17"
        Me.img17.Size = New System.Drawing.Size(18, 16)
        Me.img17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img17.TabIndex = 367
        Me.img17.TabStop = False
        '
        'img18
        '
        Me.img18.Cursor = System.Windows.Forms.Cursors.Default
        Me.img18.Image = CType(resources.GetObject("img18.Image"), System.Drawing.Image)
        Me.img18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img18.Location = New System.Drawing.Point(772, 14)
        Me.img18.Name = "img18"
        Me.img18.Size = New System.Drawing.Size(18, 16)
        Me.img18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img18.TabIndex = 365
        Me.img18.TabStop = False
        '
        'img23
        '
        Me.img23.Cursor = System.Windows.Forms.Cursors.Default
        Me.img23.Image = CType(resources.GetObject("img23.Image"), System.Drawing.Image)
        Me.img23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img23.Location = New System.Drawing.Point(652, 14)
        Me.img23.Name = "img23"
        Me.img23.Size = New System.Drawing.Size(18, 16)
        Me.img23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img23.TabIndex = 363
        Me.img23.TabStop = False
        '
        'img33
        '
        Me.img33.Cursor = System.Windows.Forms.Cursors.Default
        Me.img33.Image = CType(resources.GetObject("img33.Image"), System.Drawing.Image)
        Me.img33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img33.Location = New System.Drawing.Point(412, 14)
        Me.img33.Name = "img33"
        Me.img33.Size = New System.Drawing.Size(18, 16)
        Me.img33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img33.TabIndex = 358
        Me.img33.TabStop = False
        '
        'img34
        '
        Me.img34.Cursor = System.Windows.Forms.Cursors.Default
        Me.img34.Image = CType(resources.GetObject("img34.Image"), System.Drawing.Image)
        Me.img34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img34.Location = New System.Drawing.Point(388, 14)
        Me.img34.Name = "img34"
        Me.img34.Size = New System.Drawing.Size(18, 16)
        Me.img34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img34.TabIndex = 357
        Me.img34.TabStop = False
        '
        'img24
        '
        Me.img24.Cursor = System.Windows.Forms.Cursors.Default
        Me.img24.Image = CType(resources.GetObject("img24.Image"), System.Drawing.Image)
        Me.img24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img24.Location = New System.Drawing.Point(628, 14)
        Me.img24.Name = "img24"
        Me.img24.Size = New System.Drawing.Size(18, 16)
        Me.img24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img24.TabIndex = 362
        Me.img24.TabStop = False
        '
        'img35
        '
        Me.img35.Cursor = System.Windows.Forms.Cursors.Default
        Me.img35.Image = CType(resources.GetObject("img35.Image"), System.Drawing.Image)
        Me.img35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img35.Location = New System.Drawing.Point(364, 14)
        Me.img35.Name = "img35"
        Me.img35.Size = New System.Drawing.Size(18, 16)
        Me.img35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img35.TabIndex = 356
        Me.img35.TabStop = False
        '
        'img19
        '
        Me.img19.Cursor = System.Windows.Forms.Cursors.Default
        Me.img19.Image = CType(resources.GetObject("img19.Image"), System.Drawing.Image)
        Me.img19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img19.Location = New System.Drawing.Point(748, 14)
        Me.img19.Name = "img19"
        Me.img19.Size = New System.Drawing.Size(18, 16)
        Me.img19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img19.TabIndex = 364
        Me.img19.TabStop = False
        '
        'img38
        '
        Me.img38.Cursor = System.Windows.Forms.Cursors.Default
        Me.img38.Image = CType(resources.GetObject("img38.Image"), System.Drawing.Image)
        Me.img38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img38.Location = New System.Drawing.Point(292, 14)
        Me.img38.Name = "img38"
        Me.img38.Size = New System.Drawing.Size(18, 16)
        Me.img38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img38.TabIndex = 383
        Me.img38.TabStop = False
        '
        'img39
        '
        Me.img39.Cursor = System.Windows.Forms.Cursors.Default
        Me.img39.Image = CType(resources.GetObject("img39.Image"), System.Drawing.Image)
        Me.img39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img39.Location = New System.Drawing.Point(268, 14)
        Me.img39.Name = "img39"
        Me.img39.Size = New System.Drawing.Size(18, 16)
        Me.img39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img39.TabIndex = 382
        Me.img39.TabStop = False
        '
        'img40
        '
        Me.img40.Cursor = System.Windows.Forms.Cursors.Default
        Me.img40.Image = CType(resources.GetObject("img40.Image"), System.Drawing.Image)
        Me.img40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img40.Location = New System.Drawing.Point(244, 14)
        Me.img40.Name = "img40"
        Me.img40.Size = New System.Drawing.Size(18, 16)
        Me.img40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img40.TabIndex = 381
        Me.img40.TabStop = False
        '
        'img37
        '
        Me.img37.Cursor = System.Windows.Forms.Cursors.Default
        Me.img37.Image = CType(resources.GetObject("img37.Image"), System.Drawing.Image)
        Me.img37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img37.Location = New System.Drawing.Point(316, 14)
        Me.img37.Name = "img37"
        Me.img37.Size = New System.Drawing.Size(18, 16)
        Me.img37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img37.TabIndex = 380
        Me.img37.TabStop = False
        '
        'img13
        '
        Me.img13.Cursor = System.Windows.Forms.Cursors.Default
        Me.img13.Image = CType(resources.GetObject("img13.Image"), System.Drawing.Image)
        Me.img13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img13.Location = New System.Drawing.Point(892, 14)
        Me.img13.Name = "img13"
        Me.img13.Size = New System.Drawing.Size(18, 16)
        Me.img13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img13.TabIndex = 378
        Me.img13.TabStop = False
        '
        'img14
        '
        Me.img14.Cursor = System.Windows.Forms.Cursors.Default
        Me.img14.Image = CType(resources.GetObject("img14.Image"), System.Drawing.Image)
        Me.img14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img14.Location = New System.Drawing.Point(868, 14)
        Me.img14.Name = "img14"
        Me.img14.Size = New System.Drawing.Size(18, 16)
        Me.img14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img14.TabIndex = 377
        Me.img14.TabStop = False
        '
        'img15
        '
        Me.img15.Cursor = System.Windows.Forms.Cursors.Default
        Me.img15.Image = CType(resources.GetObject("img15.Image"), System.Drawing.Image)
        Me.img15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img15.Location = New System.Drawing.Point(844, 14)
        Me.img15.Name = "img15"
        Me.img15.Size = New System.Drawing.Size(18, 16)
        Me.img15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img15.TabIndex = 376
        Me.img15.TabStop = False
        '
        'img16
        '
        Me.img16.Cursor = System.Windows.Forms.Cursors.Default
        Me.img16.Image = CType(resources.GetObject("img16.Image"), System.Drawing.Image)
        Me.img16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img16.Location = New System.Drawing.Point(820, 14)
        Me.img16.Name = "img16"
        Me.img16.Size = New System.Drawing.Size(18, 16)
        Me.img16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img16.TabIndex = 375
        Me.img16.TabStop = False
        '
        'img20
        '
        Me.img20.Cursor = System.Windows.Forms.Cursors.Default
        Me.img20.Image = CType(resources.GetObject("img20.Image"), System.Drawing.Image)
        Me.img20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img20.Location = New System.Drawing.Point(724, 14)
        Me.img20.Name = "img20"
        Me.img20.Size = New System.Drawing.Size(18, 16)
        Me.img20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img20.TabIndex = 370
        Me.img20.TabStop = False
        '
        'img36
        '
        Me.img36.Cursor = System.Windows.Forms.Cursors.Default
        Me.img36.Image = CType(resources.GetObject("img36.Image"), System.Drawing.Image)
        Me.img36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img36.Location = New System.Drawing.Point(340, 14)
        Me.img36.Name = "img36"
        Me.img36.Size = New System.Drawing.Size(18, 16)
        Me.img36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img36.TabIndex = 379
        Me.img36.TabStop = False
        '
        'img12
        '
        Me.img12.Cursor = System.Windows.Forms.Cursors.Default
        Me.img12.Image = CType(resources.GetObject("img12.Image"), System.Drawing.Image)
        Me.img12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img12.Location = New System.Drawing.Point(916, 14)
        Me.img12.Name = "img12"
        Me.img12.Size = New System.Drawing.Size(18, 16)
        Me.img12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img12.TabIndex = 372
        Me.img12.TabStop = False
        '
        'img28
        '
        Me.img28.Cursor = System.Windows.Forms.Cursors.Default
        Me.img28.Image = CType(resources.GetObject("img28.Image"), System.Drawing.Image)
        Me.img28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img28.Location = New System.Drawing.Point(532, 14)
        Me.img28.Name = "img28"
        Me.img28.Size = New System.Drawing.Size(18, 16)
        Me.img28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img28.TabIndex = 373
        Me.img28.TabStop = False
        '
        'img29
        '
        Me.img29.Cursor = System.Windows.Forms.Cursors.Default
        Me.img29.Image = CType(resources.GetObject("img29.Image"), System.Drawing.Image)
        Me.img29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img29.Location = New System.Drawing.Point(508, 14)
        Me.img29.Name = "img29"
        Me.img29.Size = New System.Drawing.Size(18, 16)
        Me.img29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img29.TabIndex = 371
        Me.img29.TabStop = False
        '
        'img6
        '
        Me.img6.Cursor = System.Windows.Forms.Cursors.Default
        Me.img6.Image = CType(resources.GetObject("img6.Image"), System.Drawing.Image)
        Me.img6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img6.Location = New System.Drawing.Point(1060, 14)
        Me.img6.Name = "img6"
        Me.img6.Size = New System.Drawing.Size(18, 16)
        Me.img6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img6.TabIndex = 346
        Me.img6.TabStop = False
        '
        'img30
        '
        Me.img30.Cursor = System.Windows.Forms.Cursors.Default
        Me.img30.Image = CType(resources.GetObject("img30.Image"), System.Drawing.Image)
        Me.img30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img30.Location = New System.Drawing.Point(484, 14)
        Me.img30.Name = "img30"
        Me.img30.Size = New System.Drawing.Size(18, 16)
        Me.img30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img30.TabIndex = 368
        Me.img30.TabStop = False
        '
        'img42
        '
        Me.img42.Cursor = System.Windows.Forms.Cursors.Default
        Me.img42.Image = CType(resources.GetObject("img42.Image"), System.Drawing.Image)
        Me.img42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img42.Location = New System.Drawing.Point(196, 14)
        Me.img42.Name = "img42"
        Me.img42.Size = New System.Drawing.Size(18, 16)
        Me.img42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img42.TabIndex = 385
        Me.img42.TabStop = False
        '
        'img27
        '
        Me.img27.Cursor = System.Windows.Forms.Cursors.Default
        Me.img27.Image = CType(resources.GetObject("img27.Image"), System.Drawing.Image)
        Me.img27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img27.Location = New System.Drawing.Point(556, 14)
        Me.img27.Name = "img27"
        Me.img27.Size = New System.Drawing.Size(18, 16)
        Me.img27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img27.TabIndex = 366
        Me.img27.TabStop = False
        '
        'img41
        '
        Me.img41.Cursor = System.Windows.Forms.Cursors.Default
        Me.img41.Image = CType(resources.GetObject("img41.Image"), System.Drawing.Image)
        Me.img41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img41.Location = New System.Drawing.Point(220, 14)
        Me.img41.Name = "img41"
        Me.img41.Size = New System.Drawing.Size(18, 16)
        Me.img41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img41.TabIndex = 384
        Me.img41.TabStop = False
        '
        'img26
        '
        Me.img26.Cursor = System.Windows.Forms.Cursors.Default
        Me.img26.Image = CType(resources.GetObject("img26.Image"), System.Drawing.Image)
        Me.img26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img26.Location = New System.Drawing.Point(580, 14)
        Me.img26.Name = "img26"
        Me.img26.Size = New System.Drawing.Size(18, 16)
        Me.img26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img26.TabIndex = 374
        Me.img26.TabStop = False
        '
        'img5
        '
        Me.img5.Cursor = System.Windows.Forms.Cursors.Default
        Me.img5.Image = CType(resources.GetObject("img5.Image"), System.Drawing.Image)
        Me.img5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img5.Location = New System.Drawing.Point(1084, 14)
        Me.img5.Name = "img5"
        Me.img5.Size = New System.Drawing.Size(18, 16)
        Me.img5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img5.TabIndex = 347
        Me.img5.TabStop = False
        '
        'img11
        '
        Me.img11.Cursor = System.Windows.Forms.Cursors.Default
        Me.img11.Image = CType(resources.GetObject("img11.Image"), System.Drawing.Image)
        Me.img11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img11.Location = New System.Drawing.Point(940, 14)
        Me.img11.Name = "img11"
        Me.img11.Size = New System.Drawing.Size(18, 16)
        Me.img11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img11.TabIndex = 351
        Me.img11.TabStop = False
        '
        'img8
        '
        Me.img8.Cursor = System.Windows.Forms.Cursors.Default
        Me.img8.Image = CType(resources.GetObject("img8.Image"), System.Drawing.Image)
        Me.img8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img8.Location = New System.Drawing.Point(1012, 14)
        Me.img8.Name = "img8"
        Me.img8.Size = New System.Drawing.Size(18, 16)
        Me.img8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img8.TabIndex = 354
        Me.img8.TabStop = False
        '
        'img32
        '
        Me.img32.Cursor = System.Windows.Forms.Cursors.Default
        Me.img32.Image = CType(resources.GetObject("img32.Image"), System.Drawing.Image)
        Me.img32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img32.Location = New System.Drawing.Point(436, 14)
        Me.img32.Name = "img32"
        Me.img32.Size = New System.Drawing.Size(18, 16)
        Me.img32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img32.TabIndex = 355
        Me.img32.TabStop = False
        '
        'img31
        '
        Me.img31.Cursor = System.Windows.Forms.Cursors.Default
        Me.img31.Image = CType(resources.GetObject("img31.Image"), System.Drawing.Image)
        Me.img31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img31.Location = New System.Drawing.Point(460, 14)
        Me.img31.Name = "img31"
        Me.img31.Size = New System.Drawing.Size(18, 16)
        Me.img31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img31.TabIndex = 359
        Me.img31.TabStop = False
        '
        'img9
        '
        Me.img9.Cursor = System.Windows.Forms.Cursors.Default
        Me.img9.Image = CType(resources.GetObject("img9.Image"), System.Drawing.Image)
        Me.img9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img9.Location = New System.Drawing.Point(988, 14)
        Me.img9.Name = "img9"
        Me.img9.Size = New System.Drawing.Size(18, 16)
        Me.img9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img9.TabIndex = 353
        Me.img9.TabStop = False
        '
        'img4
        '
        Me.img4.Cursor = System.Windows.Forms.Cursors.Default
        Me.img4.Image = CType(resources.GetObject("img4.Image"), System.Drawing.Image)
        Me.img4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img4.Location = New System.Drawing.Point(1108, 14)
        Me.img4.Name = "img4"
        Me.img4.Size = New System.Drawing.Size(18, 16)
        Me.img4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img4.TabIndex = 348
        Me.img4.TabStop = False
        '
        'img3
        '
        Me.img3.Cursor = System.Windows.Forms.Cursors.Default
        Me.img3.Image = CType(resources.GetObject("img3.Image"), System.Drawing.Image)
        Me.img3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img3.Location = New System.Drawing.Point(1132, 14)
        Me.img3.Name = "img3"
        Me.img3.Size = New System.Drawing.Size(18, 16)
        Me.img3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img3.TabIndex = 349
        Me.img3.TabStop = False
        '
        'img10
        '
        Me.img10.Cursor = System.Windows.Forms.Cursors.Default
        Me.img10.Image = CType(resources.GetObject("img10.Image"), System.Drawing.Image)
        Me.img10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img10.Location = New System.Drawing.Point(964, 14)
        Me.img10.Name = "img10"
        Me.img10.Size = New System.Drawing.Size(18, 16)
        Me.img10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img10.TabIndex = 352
        Me.img10.TabStop = False
        '
        'img2
        '
        Me.img2.Cursor = System.Windows.Forms.Cursors.Default
        Me.img2.Image = CType(resources.GetObject("img2.Image"), System.Drawing.Image)
        Me.img2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img2.Location = New System.Drawing.Point(1156, 14)
        Me.img2.Name = "img2"
        Me.img2.Size = New System.Drawing.Size(18, 16)
        Me.img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img2.TabIndex = 350
        Me.img2.TabStop = False
        '
        'grpTwoInSameDraw
        '
        Me.grpTwoInSameDraw.Controls.Add(Me.Label1)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_25)
        Me.grpTwoInSameDraw.Controls.Add(Me.btnOneYear)
        Me.grpTwoInSameDraw.Controls.Add(Me.btnLastSomething)
        Me.grpTwoInSameDraw.Controls.Add(Me.img1_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img2_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img3_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img4_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img5_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img6_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img7_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img8_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img9_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img10_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img11_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img12_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img13_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img14_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img15_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img16_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img17_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img18_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img19_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img20_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img21_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img22_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img23_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img24_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.img25_left)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_26)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_27)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_28)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl25_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_26)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_27)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_28)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl24_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_24)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_25)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_26)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_27)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_28)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_38)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_39)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_40)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_41)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_42)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_43)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_44)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_45)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_46)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_47)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_48)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl23_49)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_23)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_24)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_25)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_26)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_27)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_28)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_29)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_30)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_31)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_32)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_33)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_34)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_35)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_36)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_37)
        Me.grpTwoInSameDraw.Controls.Add(Me.lbl22_38)
    End Sub

End Class
