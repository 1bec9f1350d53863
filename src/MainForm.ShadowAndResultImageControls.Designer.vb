Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents CS_ShadowOptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CS_ShadowColorField As System.Windows.Forms.GroupBox
    Friend WithEvents CS_ShadowColorSetBtn As System.Windows.Forms.Button
    Friend WithEvents CS_ShadowColorLabel As System.Windows.Forms.Label

    Friend WithEvents MC_DummyField1 As System.Windows.Forms.GroupBox
    Friend WithEvents MC_ShadowOptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MC_ShadowColorField As System.Windows.Forms.GroupBox
    Friend WithEvents MC_ShadowColorSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC_ShadowColorLabel As System.Windows.Forms.Label
    Friend WithEvents MC_DummyField2 As System.Windows.Forms.GroupBox

    Friend WithEvents TempTittleBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents CS_FramePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC_FramePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC_OptCheck4 As System.Windows.Forms.CheckBox
    ' MC1
    Friend WithEvents MC1_DrawImgField As System.Windows.Forms.GroupBox
    Friend WithEvents MC1_DrawFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC1_DrawFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC1_DrawFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC1_DrawImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC1_DrawImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC1_DrawImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC1_CWImgField As System.Windows.Forms.GroupBox
    Friend WithEvents MC1_CWFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC1_CWFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC1_CWFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC1_CWImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC1_CWImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC1_CWImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC1_PWImgField As System.Windows.Forms.GroupBox
    Friend WithEvents MC1_PWFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC1_PWFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC1_PWFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC1_PWImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC1_PWImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC1_PWImgLabel As System.Windows.Forms.Label
    ' MC2
    Friend WithEvents MC2_DrawImgField As System.Windows.Forms.GroupBox
    Friend WithEvents MC2_DrawFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC2_DrawFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC2_DrawFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC2_DrawImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC2_DrawImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC2_DrawImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC2_CWImgField As System.Windows.Forms.GroupBox
    Friend WithEvents MC2_CWFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC2_CWFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC2_CWFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC2_CWImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC2_CWImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC2_CWImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC2_PWImgField As System.Windows.Forms.GroupBox
    Friend WithEvents MC2_PWFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC2_PWFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC2_PWFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC2_PWImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC2_PWImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC2_PWImgLabel As System.Windows.Forms.Label
    ' MC3
    Friend WithEvents MC3_DrawImgField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_DrawFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_DrawFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_DrawFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_DrawImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_DrawImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_DrawImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_CWImgField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_CWFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_CWFaceImgTxt As System.Windows.Forms.TextBox

End Class
