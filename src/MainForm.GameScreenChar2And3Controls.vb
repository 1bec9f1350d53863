' Declares, as Friend WithEvents fields of MainForm, the controls for two groups of game-screen
' settings: MC2_ fields for basic settings, default graphics and a ComboBox choice, and MC3_
' fields for event pictures, BGM, event options and turn pictures. Nothing here creates, sizes or
' places a control, so each field stays Nothing until it is assigned, and using a member of one
' before then throws a NullReferenceException.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are Friend WithEvents, so a handler declared with a Handles clause stays
    ''' attached when the field is given a new control. Renaming a field breaks every Handles clause
    ''' that names it at compile time.
    ''' </summary>
    Friend WithEvents MC2_PLifeImg1Txt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This label and text box pair has no SetBtn field, so it does not follow the three-control
    ''' picture pattern described further down.
    ''' </summary>
    Friend WithEvents MC2_PLifeImg1Label As System.Windows.Forms.Label
    Friend WithEvents MC2_PlayerOptCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ComboBox's SelectedIndex is -1 while nothing is selected, so code that reads this count
    ''' must handle that case.
    ''' </summary>
    Friend WithEvents MC2_PLifeCountCmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_PLifeCountLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring a GroupBox field does not put any control inside it; a control is a child of the
    ''' group only after it is added to the group's Controls collection.
    ''' </summary>
    Friend WithEvents MC2_BasicSettingField As System.Windows.Forms.GroupBox
    Friend WithEvents MC2_DefaultGraphicsField As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each picture setting below uses the same three controls: a Label, a TextBox that shows the
    ''' value and a SetBtn button. Keep the three names in step when adding or renaming a setting.
    ''' </summary>
    Friend WithEvents MC2_FaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC2_FaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC2_FaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC2_MainImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC2_MainImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC2_MainImgLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' As with the life count ComboBox, SelectedIndex is -1 here until an item is chosen.
    ''' </summary>
    Friend WithEvents MC2_JankenModeCmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_JankenModeLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The MC3_More groups that follow (No, Yes and the Event question) each repeat the same pair
    ''' of picture settings, a FaceImg triple and an Img triple, so a change to one group's naming
    ''' should be mirrored in the other two.
    ''' </summary>
    Friend WithEvents MC3_MoreEventImgField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_MoreNoField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_MoreNoFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_MoreNoFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_MoreNoFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_MoreNoImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_MoreNoImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_MoreNoImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_MoreYesField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_MoreYesFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_MoreYesFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_MoreYesFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_MoreYesImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_MoreYesImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_MoreYesImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_MoreQuestionField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_MoreEventFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_MoreEventFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_MoreEventFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_MoreEventImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_MoreEventImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_MoreEventImgLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The MoreBGM and PlayBGM settings use the same SetBtn, Txt and Label shape as the picture
    ''' settings, but for background music values.
    ''' </summary>
    Friend WithEvents MC3_BGMField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_MoreBGMSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_MoreBGMTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_MoreBGMLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_PlayBGMSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_PlayBGMTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_PlayBGMLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_EventSettingField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_MoreEventField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_SubEndingCmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_SubEndingLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A CheckBox raises CheckedChanged on every change of Checked, including a change made from
    ''' code, so a handler bound with Handles also runs when the form sets this value itself.
    ''' </summary>
    Friend WithEvents MC3_MoreOptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MC3_OpeningCmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_OpeningLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Five face-picture triples follow, CCenter, CRight, CLeft, PRight and PLeft, each in the same
    ''' SetBtn, Txt and Label order.
    ''' </summary>
    Friend WithEvents MC3_TurnsImgField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_CCenterFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_CCenterFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_CCenterFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_CRightFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_CRightFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_CRightFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_CLeftFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_CLeftFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_CLeftFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_PRightFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_PRightFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_PRightFaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MC3_PLeftFaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MC3_PLeftFaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MC3_PLeftFaceImgLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' No Txt or Label field with the TurnsRight name appears in this declaration list, only this
    ''' button.
    ''' </summary>
    Friend WithEvents MC3_TurnsRightImgSetBtn As System.Windows.Forms.Button

End Class
