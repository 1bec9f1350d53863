' Declares the main form's controls as Friend WithEvents fields, so code elsewhere in the assembly
' can reach them, and methods of this class can bind to their events with Handles clauses. Like
' any field, each is Nothing until assigned. Because of WithEvents, assigning a new instance to a
' field detaches Handles-bound methods from the old control and attaches them to the new one. The
' declarations fall into group boxes of labels, text boxes and Set buttons, into position, size,
' color, font and sound groups, and into a tab control whose pages are laid out with split
' containers.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Char2BtnImgLabel As System.Windows.Forms.Label
    Friend WithEvents IntroGraphicsField As System.Windows.Forms.GroupBox
    Friend WithEvents Char3Field As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Size and position are separate group boxes, so each group can be moved or hidden as a unit
    ''' without touching the labels inside it.
    ''' </summary>
    Friend WithEvents Char3BtnSizeField As System.Windows.Forms.GroupBox
    Friend WithEvents CS_InfoLabel2 As System.Windows.Forms.Label
    Friend WithEvents Char3BtnPosField As System.Windows.Forms.GroupBox
    Friend WithEvents Char3BtnTopLabel As System.Windows.Forms.Label
    Friend WithEvents Char3BtnLeftLabel As System.Windows.Forms.Label
    Friend WithEvents Char3BtnImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents Char3BtnImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents Char3BtnImgLabel As System.Windows.Forms.Label
    Friend WithEvents CS_InfoLabel1 As System.Windows.Forms.Label
    Friend WithEvents CS_MsgWndField As System.Windows.Forms.GroupBox
    Friend WithEvents CS_MsgWndSizeField As System.Windows.Forms.GroupBox
    Friend WithEvents CS_MsgWndHeightLabel As System.Windows.Forms.Label
    Friend WithEvents CS_MsgWndWidthLabel As System.Windows.Forms.Label
    Friend WithEvents CS_MsgWndPosField As System.Windows.Forms.GroupBox
    Friend WithEvents CS_MsgWndTopLabel As System.Windows.Forms.Label
    Friend WithEvents CS_MsgWndLeftLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' This button, text box and label form one group for the frame image, matching the background,
    ''' sound-effect and music groups further down.
    ''' </summary>
    Friend WithEvents CS_FrameImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents CS_FrameImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents CS_FrameImgLabel As System.Windows.Forms.Label
    Friend WithEvents CS_MsgWndBGColorField As System.Windows.Forms.GroupBox
    Friend WithEvents CS_FontField As System.Windows.Forms.GroupBox
    Friend WithEvents CS_FontStyleField As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ComboBox raises SelectedIndexChanged only when the selection changes, so a handler bound
    ''' to it does not run when the same style is picked again.
    ''' </summary>
    Friend WithEvents CS_FontStyleCmb As System.Windows.Forms.ComboBox
    Friend WithEvents CS_FontColorField As System.Windows.Forms.GroupBox
    Friend WithEvents CS_FontColorSetBtn As System.Windows.Forms.Button
    Friend WithEvents CS_FontColorLabel As System.Windows.Forms.Label
    Friend WithEvents CS_SoundField As System.Windows.Forms.GroupBox
    Friend WithEvents CS_SESetBtn As System.Windows.Forms.Button
    Friend WithEvents CS_SETxt As System.Windows.Forms.TextBox
    Friend WithEvents CS_SELabel As System.Windows.Forms.Label
    Friend WithEvents CS_BGMSetBtn As System.Windows.Forms.Button
    Friend WithEvents CS_BGMTxt As System.Windows.Forms.TextBox
    Friend WithEvents CS_BGMLabel As System.Windows.Forms.Label
    Friend WithEvents InfoMsgField As System.Windows.Forms.GroupBox
    Friend WithEvents Char3MsgTxt As System.Windows.Forms.TextBox
    Friend WithEvents Char2MsgTxt As System.Windows.Forms.TextBox
    Friend WithEvents Char1MsgTxt As System.Windows.Forms.TextBox
    Friend WithEvents CS_BackGroundField As System.Windows.Forms.GroupBox
    Friend WithEvents CS_BGImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents CS_BGImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents CS_BGImgLabel As System.Windows.Forms.Label
    Friend WithEvents CS_BasicSettingField As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These three check boxes raise CheckedChanged on each toggle. Through WithEvents, one method
    ''' can list all three in its Handles clause and then inspect the sender.
    ''' </summary>
    Friend WithEvents CS_OptCheck3 As System.Windows.Forms.CheckBox
    Friend WithEvents CS_OptCheck2 As System.Windows.Forms.CheckBox
    Friend WithEvents CS_OptCheck1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These TabPage fields only become visible pages once they are added to the TabPages
    ''' collection of this tab control. Declaring them here does not add them.
    ''' </summary>
    Friend WithEvents MainFormTab As System.Windows.Forms.TabControl
    Friend WithEvents MF_Char2Page As System.Windows.Forms.TabPage
    Friend WithEvents WE_Char1Page As System.Windows.Forms.TabPage
    ''' <summary>
    ''' This split container has an image group box and a property group box and panel under the
    ''' same prefix. The MC and MC1 groups below follow the same pattern.
    ''' </summary>
    Friend WithEvents MC2_SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents MC2_ImageField As System.Windows.Forms.GroupBox
    Friend WithEvents MC2_PropertyField As System.Windows.Forms.GroupBox
    Friend WithEvents MC2_PropertyPanel As System.Windows.Forms.Panel
    Friend WithEvents MF_CommonDesignPage As System.Windows.Forms.TabPage
    Friend WithEvents MC_SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents MC_ImageField As System.Windows.Forms.GroupBox
    Friend WithEvents MC_PropertyField As System.Windows.Forms.GroupBox
    Friend WithEvents MC_PropertyPanel As System.Windows.Forms.Panel
    Friend WithEvents MF_Char1Page As System.Windows.Forms.TabPage
    Friend WithEvents MC1_SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents MC1_ImageField As System.Windows.Forms.GroupBox
End Class
