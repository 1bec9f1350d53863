' Collects the form's existing controls into three-element arrays, so the rest of MainForm can
' reach the matching control of any of three parallel control sets by index instead of by name.
' MakeControlArray only assigns array fields: it creates no controls and reads the existing
' control fields, so it has to run after those controls exist, and every later access through
' these arrays depends on it having run. On every line, index 0 holds the control whose name
' carries 1, index 1 the one with 2, and index 2 the one with 3. This holds for the Char, MC, WC,
' VC and EC groups alike, so one index means the same numbered set in every array.
Partial Public Class MainForm
    Inherits Form

#Region "コントロール配列作成"
    '-------------------------------------------------------------------
    'コントロール配列作成
    Private Sub MakeControlArray()
        '立ち絵関連
        CharBtnPic = New PictureBox(2) {Char1BtnPic, Char2BtnPic, Char3BtnPic}
        ' Each New X(2) {...} sets an upper bound of 2, so the array holds exactly three elements,
        ' and Visual Basic requires the initializer count to match that bound. Adding a fourth set
        ' means raising the bound to 3 on every line and listing a fourth control. CharPic uses
        ' the same 1, 2, 3 order as CharBtnPic, so CharBtnPic(i) and CharPic(i) come from the same
        ' numbered pair.
        CharPic = New PictureBox(2) {Char1Pic, Char2Pic, Char3Pic}
        'マトリョーシカ関連
        ImagePanel = New Panel(2) {MC1_ImagePanel, MC2_ImagePanel, MC3_ImagePanel}
        ' MainPic, FacePic and the life arrays below index the MC1, MC2 and MC3 controls the same
        ' way as ImagePanel. An index taken from one of them can therefore be used on the others.
        ' An index outside 0 to 2 throws IndexOutOfRangeException.
        MainPic = New PictureBox(2) {MC1_MainPic, MC2_MainPic, MC3_MainPic}
        FacePic = New PictureBox(2) {MC1_FacePic, MC2_FacePic, MC3_FacePic}
        ' The six player life pictures per set are numbered 0 to 5 by suffix. Each is its own
        ' three-element array rather than one two-dimensional array, so picking a life slot means
        ' picking the array by name, then indexing it by set.
        P_LifePic0 = New PictureBox(2) {MC1_PLifePic0, MC2_PLifePic0, MC3_PLifePic0}
        P_LifePic1 = New PictureBox(2) {MC1_PLifePic1, MC2_PLifePic1, MC3_PLifePic1}
        P_LifePic2 = New PictureBox(2) {MC1_PLifePic2, MC2_PLifePic2, MC3_PLifePic2}
        P_LifePic3 = New PictureBox(2) {MC1_PLifePic3, MC2_PLifePic3, MC3_PLifePic3}
        P_LifePic4 = New PictureBox(2) {MC1_PLifePic4, MC2_PLifePic4, MC3_PLifePic4}
        P_LifePic5 = New PictureBox(2) {MC1_PLifePic5, MC2_PLifePic5, MC3_PLifePic5}
        ' P_LifePic and P_LifeCountPic are arrays separate from the numbered P_LifePic0 to
        ' P_LifePic5. Code reaching all player life pictures of a set has to name each of these
        ' arrays.
        P_LifePic = New PictureBox(2) {MC1_PLifePic, MC2_PLifePic, MC3_PLifePic}
        P_LifeCountPic = New PictureBox(2) {MC1_PLifeCountPic, MC2_PLifeCountPic, MC3_PLifeCountPic}
        ' The COM side mirrors the player side line for line. C_LifePic0 to C_LifePic5, C_LifePic
        ' and C_LifeCountPic take the MCn_C controls in the same 1, 2, 3 order, so a layout change
        ' on one side needs the same edit on the other.
        C_LifePic0 = New PictureBox(2) {MC1_CLifePic0, MC2_CLifePic0, MC3_CLifePic0}
        C_LifePic1 = New PictureBox(2) {MC1_CLifePic1, MC2_CLifePic1, MC3_CLifePic1}
        C_LifePic2 = New PictureBox(2) {MC1_CLifePic2, MC2_CLifePic2, MC3_CLifePic2}
        C_LifePic3 = New PictureBox(2) {MC1_CLifePic3, MC2_CLifePic3, MC3_CLifePic3}
        C_LifePic4 = New PictureBox(2) {MC1_CLifePic4, MC2_CLifePic4, MC3_CLifePic4}
        C_LifePic5 = New PictureBox(2) {MC1_CLifePic5, MC2_CLifePic5, MC3_CLifePic5}
        C_LifePic = New PictureBox(2) {MC1_CLifePic, MC2_CLifePic, MC3_CLifePic}
        C_LifeCountPic = New PictureBox(2) {MC1_CLifeCountPic, MC2_CLifeCountPic, MC3_CLifeCountPic}
        '一時立ち絵管理用
        TempMainPic = New PictureBox(2) {MC1_TempMainPic, MC2_TempMainPic, MC3_TempMainPic}
        ' The Temp arrays hold a second group of picture boxes for each set. Arrays of controls
        ' hold references, not copies, so setting an image through TempFacePic(i) changes the
        ' control MCn_TempFacePic itself.
        TempFacePic = New PictureBox(2) {MC1_TempFacePic, MC2_TempFacePic, MC3_TempFacePic}
        ' TempPLifePic0 to TempPLifePic5 use the same 0 to 5 suffixes as P_LifePic0 to P_LifePic5,
        ' so the Temp and non-Temp life arrays line up by suffix as well as by set index.
        TempPLifePic0 = New PictureBox(2) {MC1_TempPLifePic0, MC2_TempPLifePic0, MC3_TempPLifePic0}
        TempPLifePic1 = New PictureBox(2) {MC1_TempPLifePic1, MC2_TempPLifePic1, MC3_TempPLifePic1}
        TempPLifePic2 = New PictureBox(2) {MC1_TempPLifePic2, MC2_TempPLifePic2, MC3_TempPLifePic2}
        TempPLifePic3 = New PictureBox(2) {MC1_TempPLifePic3, MC2_TempPLifePic3, MC3_TempPLifePic3}
        TempPLifePic4 = New PictureBox(2) {MC1_TempPLifePic4, MC2_TempPLifePic4, MC3_TempPLifePic4}
        TempPLifePic5 = New PictureBox(2) {MC1_TempPLifePic5, MC2_TempPLifePic5, MC3_TempPLifePic5}
        TempCLifePic0 = New PictureBox(2) {MC1_TempCLifePic0, MC2_TempCLifePic0, MC3_TempCLifePic0}
        TempCLifePic1 = New PictureBox(2) {MC1_TempCLifePic1, MC2_TempCLifePic1, MC3_TempCLifePic1}
        TempCLifePic2 = New PictureBox(2) {MC1_TempCLifePic2, MC2_TempCLifePic2, MC3_TempCLifePic2}
        TempCLifePic3 = New PictureBox(2) {MC1_TempCLifePic3, MC2_TempCLifePic3, MC3_TempCLifePic3}
        TempCLifePic4 = New PictureBox(2) {MC1_TempCLifePic4, MC2_TempCLifePic4, MC3_TempCLifePic4}
        TempCLifePic5 = New PictureBox(2) {MC1_TempCLifePic5, MC2_TempCLifePic5, MC3_TempCLifePic5}
        'メッセージウィンドウ関連
        RockPic = New PictureBox(2) {MC1_RockPic, MC2_RockPic, MC3_RockPic}
        ' RockPic, ScissorsPic and PaperPic are three separate arrays indexed by set. Choosing a
        ' hand and a set is a two-step lookup: pick the array for the hand, then index it with the
        ' set number minus one.
        ScissorsPic = New PictureBox(2) {MC1_ScissorsPic, MC2_ScissorsPic, MC3_ScissorsPic}
        PaperPic = New PictureBox(2) {MC1_PaperPic, MC2_PaperPic, MC3_PaperPic}
        ComChoicePic = New PictureBox(2) {MC1_ComChoicePic, MC2_ComChoicePic, MC3_ComChoicePic}
        ' MsgWndPic and ComChoicePic follow the same MC1, MC2, MC3 order, so index 2 always
        ' addresses the controls named with 3.
        MsgWndPic = New PictureBox(2) {MC1_MsgWndPic, MC2_MsgWndPic, MC3_MsgWndPic}
        'コンボボックス関連
        JankenModeCmb = New ComboBox(2) {MC1_JankenModeCmb, MC2_JankenModeCmb, MC3_JankenModeCmb}
        '各種イメージ関連入力フォーム
        MainImgTxt = New TextBox(2) {MC1_MainImgTxt, MC2_MainImgTxt, MC3_MainImgTxt}
        ' The text box and button arrays for images are built as parallel pairs. MainImgTxt(i) and
        ' MainImgSetBtn(i) both come from the set numbered i plus one, so a handler that finds a
        ' button's position in one array can use that position on the other.
        FaceImgTxt = New TextBox(2) {MC1_FaceImgTxt, MC2_FaceImgTxt, MC3_FaceImgTxt}
        MainImgSetBtn = New Button(2) {MC1_MainImgSetBtn, MC2_MainImgSetBtn, MC3_MainImgSetBtn}
        FaceImgSetBtn = New Button(2) {MC1_FaceImgSetBtn, MC2_FaceImgSetBtn, MC3_FaceImgSetBtn}
        ' P_LifeCountCmb and P_OptCheck are the per-set combo box and check box for the player
        ' side. They are typed ComboBox and CheckBox, so elements are used through those types
        ' without casting.
        P_LifeCountCmb = New ComboBox(2) {MC1_PLifeCountCmb, MC2_PLifeCountCmb, MC3_PLifeCountCmb}
        P_OptCheck = New CheckBox(2) {MC1_PlayerOptCheck, MC2_PlayerOptCheck, MC3_PlayerOptCheck}
        ' The image text boxes for the player life slots are numbered 1 to 6, while the life
        ' picture arrays above are numbered 0 to 5. Matching the two by suffix means allowing for
        ' that one-step difference.
        P_LifeImg1Txt = New TextBox(2) {MC1_PLifeImg1Txt, MC2_PLifeImg1Txt, MC3_PLifeImg1Txt}
        P_LifeImg2Txt = New TextBox(2) {MC1_PLifeImg2Txt, MC2_PLifeImg2Txt, MC3_PLifeImg2Txt}
        P_LifeImg3Txt = New TextBox(2) {MC1_PLifeImg3Txt, MC2_PLifeImg3Txt, MC3_PLifeImg3Txt}
        P_LifeImg4Txt = New TextBox(2) {MC1_PLifeImg4Txt, MC2_PLifeImg4Txt, MC3_PLifeImg4Txt}
        P_LifeImg5Txt = New TextBox(2) {MC1_PLifeImg5Txt, MC2_PLifeImg5Txt, MC3_PLifeImg5Txt}
        P_LifeImg6Txt = New TextBox(2) {MC1_PLifeImg6Txt, MC2_PLifeImg6Txt, MC3_PLifeImg6Txt}
        ' P_LifeImg1SetBtn to P_LifeImg6SetBtn use the same 1 to 6 suffixes as the text boxes just
        ' above. Button n and text box n of a given set share both suffix and index.
        P_LifeImg1SetBtn = New Button(2) {MC1_PLifeImg1SetBtn, MC2_PLifeImg1SetBtn, MC3_PLifeImg1SetBtn}
        P_LifeImg2SetBtn = New Button(2) {MC1_PLifeImg2SetBtn, MC2_PLifeImg2SetBtn, MC3_PLifeImg2SetBtn}
        P_LifeImg3SetBtn = New Button(2) {MC1_PLifeImg3SetBtn, MC2_PLifeImg3SetBtn, MC3_PLifeImg3SetBtn}
        P_LifeImg4SetBtn = New Button(2) {MC1_PLifeImg4SetBtn, MC2_PLifeImg4SetBtn, MC3_PLifeImg4SetBtn}
        P_LifeImg5SetBtn = New Button(2) {MC1_PLifeImg5SetBtn, MC2_PLifeImg5SetBtn, MC3_PLifeImg5SetBtn}
        P_LifeImg6SetBtn = New Button(2) {MC1_PLifeImg6SetBtn, MC2_PLifeImg6SetBtn, MC3_PLifeImg6SetBtn}
        ' The COM image inputs repeat the player pattern: a count combo, an option check box, six
        ' text boxes numbered 1 to 6, and six matching set buttons, all ordered MC1, MC2, MC3.
        C_LifeCountCmb = New ComboBox(2) {MC1_CLifeCountCmb, MC2_CLifeCountCmb, MC3_CLifeCountCmb}
        C_OptCheck = New CheckBox(2) {MC1_COMOptCheck, MC2_COMOptCheck, MC3_COMOptCheck}
        C_LifeImg1Txt = New TextBox(2) {MC1_CLifeImg1Txt, MC2_CLifeImg1Txt, MC3_CLifeImg1Txt}
        C_LifeImg2Txt = New TextBox(2) {MC1_CLifeImg2Txt, MC2_CLifeImg2Txt, MC3_CLifeImg2Txt}
        C_LifeImg3Txt = New TextBox(2) {MC1_CLifeImg3Txt, MC2_CLifeImg3Txt, MC3_CLifeImg3Txt}
        C_LifeImg4Txt = New TextBox(2) {MC1_CLifeImg4Txt, MC2_CLifeImg4Txt, MC3_CLifeImg4Txt}
        C_LifeImg5Txt = New TextBox(2) {MC1_CLifeImg5Txt, MC2_CLifeImg5Txt, MC3_CLifeImg5Txt}
        C_LifeImg6Txt = New TextBox(2) {MC1_CLifeImg6Txt, MC2_CLifeImg6Txt, MC3_CLifeImg6Txt}
        C_LifeImg1SetBtn = New Button(2) {MC1_CLifeImg1SetBtn, MC2_CLifeImg1SetBtn, MC3_CLifeImg1SetBtn}
        C_LifeImg2SetBtn = New Button(2) {MC1_CLifeImg2SetBtn, MC2_CLifeImg2SetBtn, MC3_CLifeImg2SetBtn}
        C_LifeImg3SetBtn = New Button(2) {MC1_CLifeImg3SetBtn, MC2_CLifeImg3SetBtn, MC3_CLifeImg3SetBtn}
        C_LifeImg4SetBtn = New Button(2) {MC1_CLifeImg4SetBtn, MC2_CLifeImg4SetBtn, MC3_CLifeImg4SetBtn}
        C_LifeImg5SetBtn = New Button(2) {MC1_CLifeImg5SetBtn, MC2_CLifeImg5SetBtn, MC3_CLifeImg5SetBtn}
        C_LifeImg6SetBtn = New Button(2) {MC1_CLifeImg6SetBtn, MC2_CLifeImg6SetBtn, MC3_CLifeImg6SetBtn}
        ' Despite the Txt suffix, this array is typed NumericUpDown. Its elements expose Value
        ' rather than being read as text, and the array cannot be passed where a TextBox array is
        ' expected.
        WaitTimeTxt = New NumericUpDown(2) {MC1_WaitTimeTxt, MC2_WaitTimeTxt, MC3_WaitTimeTxt}
        ' The player, COM and draw image inputs each come as a main-image text box and button,
        ' plus a face-image text box and button. Each of the four arrays is indexed by set.
        PW_ImgTxt = New TextBox(2) {MC1_PWImgTxt, MC2_PWImgTxt, MC3_PWImgTxt}
        PW_ImgSetBtn = New Button(2) {MC1_PWImgSetBtn, MC2_PWImgSetBtn, MC3_PWImgSetBtn}
        PW_FaceImgTxt = New TextBox(2) {MC1_PWFaceImgTxt, MC2_PWFaceImgTxt, MC3_PWFaceImgTxt}
        PW_FaceImgSetBtn = New Button(2) {MC1_PWFaceImgSetBtn, MC2_PWFaceImgSetBtn, MC3_PWFaceImgSetBtn}
        CW_ImgTxt = New TextBox(2) {MC1_CWImgTxt, MC2_CWImgTxt, MC3_CWImgTxt}
        CW_ImgSetBtn = New Button(2) {MC1_CWImgSetBtn, MC2_CWImgSetBtn, MC3_CWImgSetBtn}
        CW_FaceImgTxt = New TextBox(2) {MC1_CWFaceImgTxt, MC2_CWFaceImgTxt, MC3_CWFaceImgTxt}
        CW_FaceImgSetBtn = New Button(2) {MC1_CWFaceImgSetBtn, MC2_CWFaceImgSetBtn, MC3_CWFaceImgSetBtn}
        DrawImgTxt = New TextBox(2) {MC1_DrawImgTxt, MC2_DrawImgTxt, MC3_DrawImgTxt}
        DrawImgSetBtn = New Button(2) {MC1_DrawImgSetBtn, MC2_DrawImgSetBtn, MC3_DrawImgSetBtn}
        DrawFaceImgTxt = New TextBox(2) {MC1_DrawFaceImgTxt, MC2_DrawFaceImgTxt, MC3_DrawFaceImgTxt}
        DrawFaceImgSetBtn = New Button(2) {MC1_DrawFaceImgSetBtn, MC2_DrawFaceImgSetBtn, MC3_DrawFaceImgSetBtn}
        ' TurnsLeftImgTxt and TurnsRightImgTxt are separate arrays, as are the left and right face
        ' text boxes for each side that follow.
        TurnsLeftImgTxt = New TextBox(2) {MC1_TurnsLeftImgTxt, MC2_TurnsLeftImgTxt, MC3_TurnsLeftImgTxt}
        TurnsRightImgTxt = New TextBox(2) {MC1_TurnsRightImgTxt, MC2_TurnsRightImgTxt, MC3_TurnsRightImgTxt}
        P_LeftFaceImgTxt = New TextBox(2) {MC1_PLeftFaceImgTxt, MC2_PLeftFaceImgTxt, MC3_PLeftFaceImgTxt}
        P_RightFaceImgTxt = New TextBox(2) {MC1_PRightFaceImgTxt, MC2_PRightFaceImgTxt, MC3_PRightFaceImgTxt}
        C_LeftFaceImgTxt = New TextBox(2) {MC1_CLeftFaceImgTxt, MC2_CLeftFaceImgTxt, MC3_CLeftFaceImgTxt}
        C_RightFaceImgTxt = New TextBox(2) {MC1_CRightFaceImgTxt, MC2_CRightFaceImgTxt, MC3_CRightFaceImgTxt}
        ' The COM side has three face text boxes (left, right and center), where the player side
        ' has two. C_CenterFaceImgTxt and C_CenterFaceImgSetBtn therefore have no P_ counterpart.
        C_CenterFaceImgTxt = New TextBox(2) {MC1_CCenterFaceImgTxt, MC2_CCenterFaceImgTxt, MC3_CCenterFaceImgTxt}
        TurnsLeftImgSetBtn = New Button(2) {MC1_TurnsLeftImgSetBtn, MC2_TurnsLeftImgSetBtn, MC3_TurnsLeftImgSetBtn}
        TurnsRightImgSetBtn = New Button(2) {MC1_TurnsRightImgSetBtn, MC2_TurnsRightImgSetBtn, MC3_TurnsRightImgSetBtn}
        P_LeftFaceImgSetBtn = New Button(2) {MC1_PLeftFaceImgSetBtn, MC2_PLeftFaceImgSetBtn, MC3_PLeftFaceImgSetBtn}
        P_RightFaceImgSetBtn = New Button(2) {MC1_PRightFaceImgSetBtn, MC2_PRightFaceImgSetBtn, MC3_PRightFaceImgSetBtn}
        C_LeftFaceImgSetBtn = New Button(2) {MC1_CLeftFaceImgSetBtn, MC2_CLeftFaceImgSetBtn, MC3_CLeftFaceImgSetBtn}
        C_RightFaceImgSetBtn = New Button(2) {MC1_CRightFaceImgSetBtn, MC2_CRightFaceImgSetBtn, MC3_CRightFaceImgSetBtn}
        C_CenterFaceImgSetBtn = New Button(2) {MC1_CCenterFaceImgSetBtn, MC2_CCenterFaceImgSetBtn, MC3_CCenterFaceImgSetBtn}
        OpeningCmb = New ComboBox(2) {MC1_OpeningCmb, MC2_OpeningCmb, MC3_OpeningCmb}
        MoreOptCheck = New CheckBox(2) {MC1_MoreOptCheck, MC2_MoreOptCheck, MC3_MoreOptCheck}
        SubEndingCmb = New ComboBox(2) {MC1_SubEndingCmb, MC2_SubEndingCmb, MC3_SubEndingCmb}
        ' There are ten event combo boxes per set, each in its own array, from Event1Cmb to
        ' Event10Cmb. They are not gathered into one collection, so looping over events means
        ' listing all ten arrays.
        Event1Cmb = New ComboBox(2) {MC1_Event1Cmb, MC2_Event1Cmb, MC3_Event1Cmb}
        Event2Cmb = New ComboBox(2) {MC1_Event2Cmb, MC2_Event2Cmb, MC3_Event2Cmb}
        Event3Cmb = New ComboBox(2) {MC1_Event3Cmb, MC2_Event3Cmb, MC3_Event3Cmb}
        Event4Cmb = New ComboBox(2) {MC1_Event4Cmb, MC2_Event4Cmb, MC3_Event4Cmb}
        Event5Cmb = New ComboBox(2) {MC1_Event5Cmb, MC2_Event5Cmb, MC3_Event5Cmb}
        Event6Cmb = New ComboBox(2) {MC1_Event6Cmb, MC2_Event6Cmb, MC3_Event6Cmb}
        Event7Cmb = New ComboBox(2) {MC1_Event7Cmb, MC2_Event7Cmb, MC3_Event7Cmb}
        Event8Cmb = New ComboBox(2) {MC1_Event8Cmb, MC2_Event8Cmb, MC3_Event8Cmb}
        Event9Cmb = New ComboBox(2) {MC1_Event9Cmb, MC2_Event9Cmb, MC3_Event9Cmb}
        Event10Cmb = New ComboBox(2) {MC1_Event10Cmb, MC2_Event10Cmb, MC3_Event10Cmb}
        MoreEventImgTxt = New TextBox(2) {MC1_MoreEventImgTxt, MC2_MoreEventImgTxt, MC3_MoreEventImgTxt}
        MoreEventFaceImgTxt = New TextBox(2) {MC1_MoreEventFaceImgTxt, MC2_MoreEventFaceImgTxt, MC3_MoreEventFaceImgTxt}
        MoreYesImgTxt = New TextBox(2) {MC1_MoreYesImgTxt, MC2_MoreYesImgTxt, MC3_MoreYesImgTxt}
        MoreYesFaceImgTxt = New TextBox(2) {MC1_MoreYesFaceImgTxt, MC2_MoreYesFaceImgTxt, MC3_MoreYesFaceImgTxt}
        MoreNoImgTxt = New TextBox(2) {MC1_MoreNoImgTxt, MC2_MoreNoImgTxt, MC3_MoreNoImgTxt}
        MoreNoFaceImgTxt = New TextBox(2) {MC1_MoreNoFaceImgTxt, MC2_MoreNoFaceImgTxt, MC3_MoreNoFaceImgTxt}
        MoreEventImgSetBtn = New Button(2) {MC1_MoreEventImgSetBtn, MC2_MoreEventImgSetBtn, MC3_MoreEventImgSetBtn}
        MoreEventFaceImgSetBtn = New Button(2) {MC1_MoreEventFaceImgSetBtn, MC2_MoreEventFaceImgSetBtn, MC3_MoreEventFaceImgSetBtn}
        MoreYesImgSetBtn = New Button(2) {MC1_MoreYesImgSetBtn, MC2_MoreYesImgSetBtn, MC3_MoreYesImgSetBtn}
        MoreYesFaceImgSetBtn = New Button(2) {MC1_MoreYesFaceImgSetBtn, MC2_MoreYesFaceImgSetBtn, MC3_MoreYesFaceImgSetBtn}
        MoreNoImgSetBtn = New Button(2) {MC1_MoreNoImgSetBtn, MC2_MoreNoImgSetBtn, MC3_MoreNoImgSetBtn}
        MoreNoFaceImgSetBtn = New Button(2) {MC1_MoreNoFaceImgSetBtn, MC2_MoreNoFaceImgSetBtn, MC3_MoreNoFaceImgSetBtn}
        ' PlayBGMTxt and MoreBGMTxt are text boxes paired with PlayBGMSetBtn and MoreBGMSetBtn
        ' below, with each pair sharing a set index.
        PlayBGMTxt = New TextBox(2) {MC1_PlayBGMTxt, MC2_PlayBGMTxt, MC3_PlayBGMTxt}
        MoreBGMTxt = New TextBox(2) {MC1_MoreBGMTxt, MC2_MoreBGMTxt, MC3_MoreBGMTxt}
        PlayBGMSetBtn = New Button(2) {MC1_PlayBGMSetBtn, MC2_PlayBGMSetBtn, MC3_PlayBGMSetBtn}
        MoreBGMSetBtn = New Button(2) {MC1_MoreBGMSetBtn, MC2_MoreBGMSetBtn, MC3_MoreBGMSetBtn}
        ' GamePrevBtn is built from the MCn_PrevBtn controls. EventPrevBtn at the end is built
        ' from the separate ECn_PrevBtn controls, so the two arrays never refer to the same
        ' buttons.
        GamePrevBtn = New Button(2) {MC1_PrevBtn, MC2_PrevBtn, MC3_PrevBtn}
        'イメージギャラリーラベル
        FaceImgLabel = New Label(2) {MC1_FaceImgLabel, MC2_FaceImgLabel, MC3_FaceImgLabel}
        ' Labels and group boxes from here on are gathered the same way as the input controls.
        ' Other code can reach them per set by index rather than by the numbered control names.
        P_LifeImg2Label = New Label(2) {MC1_PLifeImg2Label, MC2_PLifeImg2Label, MC3_PLifeImg2Label}
        P_LifeImg3Label = New Label(2) {MC1_PLifeImg3Label, MC2_PLifeImg3Label, MC3_PLifeImg3Label}
        P_LifeImg4Label = New Label(2) {MC1_PLifeImg4Label, MC2_PLifeImg4Label, MC3_PLifeImg4Label}
        P_LifeImg5Label = New Label(2) {MC1_PLifeImg5Label, MC2_PLifeImg5Label, MC3_PLifeImg5Label}
        P_LifeImg6Label = New Label(2) {MC1_PLifeImg6Label, MC2_PLifeImg6Label, MC3_PLifeImg6Label}
        C_LifeImg2Label = New Label(2) {MC1_CLifeImg2Label, MC2_CLifeImg2Label, MC3_CLifeImg2Label}
        C_LifeImg3Label = New Label(2) {MC1_CLifeImg3Label, MC2_CLifeImg3Label, MC3_CLifeImg3Label}
        C_LifeImg4Label = New Label(2) {MC1_CLifeImg4Label, MC2_CLifeImg4Label, MC3_CLifeImg4Label}
        C_LifeImg5Label = New Label(2) {MC1_CLifeImg5Label, MC2_CLifeImg5Label, MC3_CLifeImg5Label}
        C_LifeImg6Label = New Label(2) {MC1_CLifeImg6Label, MC2_CLifeImg6Label, MC3_CLifeImg6Label}
        ' WaitTimeField, DrawImgField, TurnsImgField and the More fields are typed GroupBox. Their
        ' elements are containers rather than inputs.
        WaitTimeField = New GroupBox(2) {MC1_WaitTimeField, MC2_WaitTimeField, MC3_WaitTimeField}
        PW_FaceImgLabel = New Label(2) {MC1_PWFaceImgLabel, MC2_PWFaceImgLabel, MC3_PWFaceImgLabel}
        CW_FaceImgLabel = New Label(2) {MC1_CWFaceImgLabel, MC2_CWFaceImgLabel, MC3_CWFaceImgLabel}
        DrawFaceImgLabel = New Label(2) {MC1_DrawFaceImgLabel, MC2_DrawFaceImgLabel, MC3_DrawFaceImgLabel}
        DrawImgField = New GroupBox(2) {MC1_DrawImgField, MC2_DrawImgField, MC3_DrawImgField}
        TurnsImgField = New GroupBox(2) {MC1_TurnsImgField, MC2_TurnsImgField, MC3_TurnsImgField}
        SubEndingLabel = New Label(2) {MC1_SubEndingLabel, MC2_SubEndingLabel, MC3_SubEndingLabel}
        MoreEventImgField = New GroupBox(2) {MC1_MoreEventImgField, MC2_MoreEventImgField, MC3_MoreEventImgField}
        MoreQuestionField = New GroupBox(2) {MC1_MoreQuestionField, MC2_MoreQuestionField, MC3_MoreQuestionField}
        MoreEventFaceImgLabel = New Label(2) {MC1_MoreEventFaceImgLabel, MC2_MoreEventFaceImgLabel, MC3_MoreEventFaceImgLabel}
        MoreYesField = New GroupBox(2) {MC1_MoreYesField, MC2_MoreYesField, MC3_MoreYesField}
        MoreYesFaceImgLabel = New Label(2) {MC1_MoreYesFaceImgLabel, MC2_MoreYesFaceImgLabel, MC3_MoreYesFaceImgLabel}
        MoreNoField = New GroupBox(2) {MC1_MoreNoField, MC2_MoreNoField, MC3_MoreNoField}
        MoreNoFaceImgLabel = New Label(2) {MC1_MoreNoFaceImgLabel, MC2_MoreNoFaceImgLabel, MC3_MoreNoFaceImgLabel}
        MoreBGMLabel = New Label(2) {MC1_MoreBGMLabel, MC2_MoreBGMLabel, MC3_MoreBGMLabel}

        '台詞＆丑巳登場設定関連
        StartingMsgTxt = New TextBox(2) {WC1_StartingMsgTxt, WC2_StartingMsgTxt, WC3_StartingMsgTxt}
        ' The arrays from here take the WC1 to WC3 controls, and index 0 still means set 1. An
        ' index used on the MC arrays above therefore addresses the WC control carrying the same
        ' number. JankenMsg1List is a ListBox array, unlike most message arrays here, which are
        ' text boxes.
        JankenMsg1List = New ListBox(2) {WC1_JankenMsg1List, WC2_JankenMsg1List, WC3_JankenMsg1List}
        JankenMsg2Txt = New TextBox(2) {WC1_JankenMsg2Txt, WC2_JankenMsg2Txt, WC3_JankenMsg2Txt}
        JankenMsg3Txt = New TextBox(2) {WC1_JankenMsg3Txt, WC2_JankenMsg3Txt, WC3_JankenMsg3Txt}
        PW_MsgTxt = New TextBox(2) {WC1_PWMsgTxt, WC2_PWMsgTxt, WC3_PWMsgTxt}
        CW_MsgTxt = New TextBox(2) {WC1_CWMsgTxt, WC2_CWMsgTxt, WC3_CWMsgTxt}
        DrawMsgTxt = New TextBox(2) {WC1_DrawMsgTxt, WC2_DrawMsgTxt, WC3_DrawMsgTxt}
        TimeOverMsgTxt = New TextBox(2) {WC1_TimeOverMsgTxt, WC2_TimeOverMsgTxt, WC3_TimeOverMsgTxt}
        PW_NextMsgTxt = New TextBox(2) {WC1_PWNextMsgTxt, WC2_PWNextMsgTxt, WC3_PWNextMsgTxt}
        CW_NextMsgTxt = New TextBox(2) {WC1_CWNextMsgTxt, WC2_CWNextMsgTxt, WC3_CWNextMsgTxt}
        TurnsMsg1Txt = New TextBox(2) {WC1_TurnsMsg1Txt, WC2_TurnsMsg1Txt, WC3_TurnsMsg1Txt}
        TurnsMsg2Txt = New TextBox(2) {WC1_TurnsMsg2Txt, WC2_TurnsMsg2Txt, WC3_TurnsMsg2Txt}
        LaterMsg1Txt = New TextBox(2) {WC1_LaterMsg1Txt, WC2_LaterMsg1Txt, WC3_LaterMsg1Txt}
        LaterMsg2Txt = New TextBox(2) {WC1_LaterMsg2Txt, WC2_LaterMsg2Txt, WC3_LaterMsg2Txt}
        LaterMsg3Txt = New TextBox(2) {WC1_LaterMsg3Txt, WC2_LaterMsg3Txt, WC3_LaterMsg3Txt}
        LaterMsg4Txt = New TextBox(2) {WC1_LaterMsg4Txt, WC2_LaterMsg4Txt, WC3_LaterMsg4Txt}
        ' MoreEventMsgList is the second ListBox array among the WC messages. Like JankenMsg1List,
        ' it is indexed by set and not by message.
        MoreEventMsgList = New ListBox(2) {WC1_MoreEventMsgList, WC2_MoreEventMsgList, WC3_MoreEventMsgList}
        MoreYesMsgTxt = New TextBox(2) {WC1_MoreYesMsgTxt, WC2_MoreYesMsgTxt, WC3_MoreYesMsgTxt}
        MoreNoMsgTxt = New TextBox(2) {WC1_MoreNoMsgTxt, WC2_MoreNoMsgTxt, WC3_MoreNoMsgTxt}
        ' PageInsBtn1 to PageDownBtn1 are five button arrays for the first group, and PageInsBtn2
        ' to PageDownBtn2 repeat them for the second. The suffix 1 or 2 picks the group, while the
        ' array index picks WC1, WC2 or WC3.
        PageInsBtn1 = New Button(2) {WC1_PageInsBtn1, WC2_PageInsBtn1, WC3_PageInsBtn1}
        PageEditBtn1 = New Button(2) {WC1_PageEditBtn1, WC2_PageEditBtn1, WC3_PageEditBtn1}
        PageDelBtn1 = New Button(2) {WC1_PageDelBtn1, WC2_PageDelBtn1, WC3_PageDelBtn1}
        PageUpBtn1 = New Button(2) {WC1_PageUpBtn1, WC2_PageUpBtn1, WC3_PageUpBtn1}
        PageDownBtn1 = New Button(2) {WC1_PageDownBtn1, WC2_PageDownBtn1, WC3_PageDownBtn1}
        PageInsBtn2 = New Button(2) {WC1_PageInsBtn2, WC2_PageInsBtn2, WC3_PageInsBtn2}
        PageEditBtn2 = New Button(2) {WC1_PageEditBtn2, WC2_PageEditBtn2, WC3_PageEditBtn2}
        PageDelBtn2 = New Button(2) {WC1_PageDelBtn2, WC2_PageDelBtn2, WC3_PageDelBtn2}
        PageUpBtn2 = New Button(2) {WC1_PageUpBtn2, WC2_PageUpBtn2, WC3_PageUpBtn2}
        PageDownBtn2 = New Button(2) {WC1_PageDownBtn2, WC2_PageDownBtn2, WC3_PageDownBtn2}
        ' The message group boxes are gathered in the same set order. For each set, the field
        ' array and the text box or list array for a message share an index.
        StartingMsgField = New GroupBox(2) {WC1_StartingMsgField, WC2_StartingMsgField, WC3_StartingMsgField}
        WC_JankenField = New GroupBox(2) {WC1_JankenField, WC2_JankenField, WC3_JankenField}
        JankenMsg1Field = New GroupBox(2) {WC1_JankenMsg1Field, WC2_JankenMsg1Field, WC3_JankenMsg1Field}
        PageEditField1 = New GroupBox(2) {WC1_PageEditField1, WC2_PageEditField1, WC3_PageEditField1}
        JankenMsg2Field = New GroupBox(2) {WC1_JankenMsg2Field, WC2_JankenMsg2Field, WC3_JankenMsg2Field}
        JankenMsg3Field = New GroupBox(2) {WC1_JankenMsg3Field, WC2_JankenMsg3Field, WC3_JankenMsg3Field}
        WC_JudgmentField = New GroupBox(2) {WC1_JudgmentField, WC2_JudgmentField, WC3_JudgmentField}
        PWMsgField = New GroupBox(2) {WC1_PWMsgField, WC2_PWMsgField, WC3_PWMsgField}
        CWMsgField = New GroupBox(2) {WC1_CWMsgField, WC2_CWMsgField, WC3_CWMsgField}
        DrawMsgField = New GroupBox(2) {WC1_DrawMsgField, WC2_DrawMsgField, WC3_DrawMsgField}
        TimeOverMsgField = New GroupBox(2) {WC1_TimeOverMsgField, WC2_TimeOverMsgField, WC3_TimeOverMsgField}
        WC_NextJankenField = New GroupBox(2) {WC1_NextJankenField, WC2_NextJankenField, WC3_NextJankenField}
        PWNextMsgField = New GroupBox(2) {WC1_PWNextMsgField, WC2_PWNextMsgField, WC3_PWNextMsgField}
        CWNextMsgField = New GroupBox(2) {WC1_CWNextMsgField, WC2_CWNextMsgField, WC3_CWNextMsgField}
        WC_TurnsField = New GroupBox(2) {WC1_TurnsField, WC2_TurnsField, WC3_TurnsField}
        TurnsMsg1Field = New GroupBox(2) {WC1_TurnsMsg1Field, WC2_TurnsMsg1Field, WC3_TurnsMsg1Field}
        TurnsMsg2Field = New GroupBox(2) {WC1_TurnsMsg2Field, WC2_TurnsMsg2Field, WC3_TurnsMsg2Field}
        WC_LaterField = New GroupBox(2) {WC1_LaterField, WC2_LaterField, WC3_LaterField}
        LaterMsgField1 = New GroupBox(2) {WC1_LaterMsgField1, WC2_LaterMsgField1, WC3_LaterMsgField1}
        LaterMsgField2 = New GroupBox(2) {WC1_LaterMsgField2, WC2_LaterMsgField2, WC3_LaterMsgField2}
        WC_MoreEventField = New GroupBox(2) {WC1_MoreEventField, WC2_MoreEventField, WC3_MoreEventField}
        MoreEventMsgField = New GroupBox(2) {WC1_MoreEventMsgField, WC2_MoreEventMsgField, WC3_MoreEventMsgField}
        PageEditField2 = New GroupBox(2) {WC1_PageEditField2, WC2_PageEditField2, WC3_PageEditField2}
        MoreYesMsgField = New GroupBox(2) {WC1_MoreYesMsgField, WC2_MoreYesMsgField, WC3_MoreYesMsgField}
        MoreNoMsgField = New GroupBox(2) {WC1_MoreNoMsgField, WC2_MoreNoMsgField, WC3_MoreNoMsgField}
        WC_DummyField = New GroupBox(2) {WC1_DummyField, WC2_DummyField, WC3_DummyField}

        ' The arrays from here take the VC1 to VC3 controls. Most voice entries are a text box
        ' plus a set button, largely following the WC message entries, though the WC Later message
        ' boxes have no voice arrays.
        StartingVoiceTxt = New TextBox(2) {VC1_StartingVoiceTxt, VC2_StartingVoiceTxt, VC3_StartingVoiceTxt}
        JankenVoice1List = New ListBox(2) {VC1_JankenVoice1List, VC2_JankenVoice1List, VC3_JankenVoice1List}
        ' Each voice list has a companion SubList array (JankenVoice1SubList, and
        ' MoreEventVoiceSubList further down). A list and its sub list for the same set share an
        ' index.
        JankenVoice1SubList = New ListBox(2) {VC1_JankenVoice1SubList, VC2_JankenVoice1SubList, VC3_JankenVoice1SubList}
        JankenVoice2Txt = New TextBox(2) {VC1_JankenVoice2Txt, VC2_JankenVoice2Txt, VC3_JankenVoice2Txt}
        JankenVoice3Txt = New TextBox(2) {VC1_JankenVoice3Txt, VC2_JankenVoice3Txt, VC3_JankenVoice3Txt}
        PW_VoiceTxt = New TextBox(2) {VC1_PWVoiceTxt, VC2_PWVoiceTxt, VC3_PWVoiceTxt}
        CW_VoiceTxt = New TextBox(2) {VC1_CWVoiceTxt, VC2_CWVoiceTxt, VC3_CWVoiceTxt}
        DrawVoiceTxt = New TextBox(2) {VC1_DrawVoiceTxt, VC2_DrawVoiceTxt, VC3_DrawVoiceTxt}
        TimeOverVoiceTxt = New TextBox(2) {VC1_TimeOverVoiceTxt, VC2_TimeOverVoiceTxt, VC3_TimeOverVoiceTxt}
        PW_NextVoiceTxt = New TextBox(2) {VC1_PWNextVoiceTxt, VC2_PWNextVoiceTxt, VC3_PWNextVoiceTxt}
        CW_NextVoiceTxt = New TextBox(2) {VC1_CWNextVoiceTxt, VC2_CWNextVoiceTxt, VC3_CWNextVoiceTxt}
        TurnsVoice1Txt = New TextBox(2) {VC1_TurnsVoice1Txt, VC2_TurnsVoice1Txt, VC3_TurnsVoice1Txt}
        TurnsVoice2Txt = New TextBox(2) {VC1_TurnsVoice2Txt, VC2_TurnsVoice2Txt, VC3_TurnsVoice2Txt}
        MoreEventVoiceList = New ListBox(2) {VC1_MoreEventVoiceList, VC2_MoreEventVoiceList, VC3_MoreEventVoiceList}
        MoreEventVoiceSubList = New ListBox(2) {VC1_MoreEventVoiceSubList, VC2_MoreEventVoiceSubList, VC3_MoreEventVoiceSubList}
        MoreYesVoiceTxt = New TextBox(2) {VC1_MoreYesVoiceTxt, VC2_MoreYesVoiceTxt, VC3_MoreYesVoiceTxt}
        MoreNoVoiceTxt = New TextBox(2) {VC1_MoreNoVoiceTxt, VC2_MoreNoVoiceTxt, VC3_MoreNoVoiceTxt}
        ' The voice set buttons follow the same names as the voice text boxes with Txt replaced by
        ' SetBtn. PWVoiceSetBtn(i) goes with PW_VoiceTxt(i) by set index.
        StartingVoiceSetBtn = New Button(2) {VC1_StartingVoiceSetBtn, VC2_StartingVoiceSetBtn, VC3_StartingVoiceSetBtn}
        JankenVoice1SetBtn = New Button(2) {VC1_JankenVoice1SetBtn, VC2_JankenVoice1SetBtn, VC3_JankenVoice1SetBtn}
        JankenVoice2SetBtn = New Button(2) {VC1_JankenVoice2SetBtn, VC2_JankenVoice2SetBtn, VC3_JankenVoice2SetBtn}
        JankenVoice3SetBtn = New Button(2) {VC1_JankenVoice3SetBtn, VC2_JankenVoice3SetBtn, VC3_JankenVoice3SetBtn}
        PWVoiceSetBtn = New Button(2) {VC1_PWVoiceSetBtn, VC2_PWVoiceSetBtn, VC3_PWVoiceSetBtn}
        CWVoiceSetBtn = New Button(2) {VC1_CWVoiceSetBtn, VC2_CWVoiceSetBtn, VC3_CWVoiceSetBtn}
        DrawVoiceSetBtn = New Button(2) {VC1_DrawVoiceSetBtn, VC2_DrawVoiceSetBtn, VC3_DrawVoiceSetBtn}
        TimeOverVoiceSetBtn = New Button(2) {VC1_TimeOverVoiceSetBtn, VC2_TimeOverVoiceSetBtn, VC3_TimeOverVoiceSetBtn}
        PWNextVoiceSetBtn = New Button(2) {VC1_PWNextVoiceSetBtn, VC2_PWNextVoiceSetBtn, VC3_PWNextVoiceSetBtn}
        CWNextVoiceSetBtn = New Button(2) {VC1_CWNextVoiceSetBtn, VC2_CWNextVoiceSetBtn, VC3_CWNextVoiceSetBtn}
        TurnsVoice1SetBtn = New Button(2) {VC1_TurnsVoice1SetBtn, VC2_TurnsVoice1SetBtn, VC3_TurnsVoice1SetBtn}
        TurnsVoice2SetBtn = New Button(2) {VC1_TurnsVoice2SetBtn, VC2_TurnsVoice2SetBtn, VC3_TurnsVoice2SetBtn}
        MoreEventVoiceSetBtn = New Button(2) {VC1_MoreEventVoiceSetBtn, VC2_MoreEventVoiceSetBtn, VC3_MoreEventVoiceSetBtn}
        MoreYesVoiceSetBtn = New Button(2) {VC1_MoreYesVoiceSetBtn, VC2_MoreYesVoiceSetBtn, VC3_MoreYesVoiceSetBtn}
        MoreNoVoiceSetBtn = New Button(2) {VC1_MoreNoVoiceSetBtn, VC2_MoreNoVoiceSetBtn, VC3_MoreNoVoiceSetBtn}
        ' The voice group boxes repeat the structure of the WC group boxes, with VC_ in place of
        ' WC_ for the section fields, and are ordered VC1, VC2, VC3.
        StartingVoiceField = New GroupBox(2) {VC1_StartingVoiceField, VC2_StartingVoiceField, VC3_StartingVoiceField}
        VC_JankenField = New GroupBox(2) {VC1_JankenField, VC2_JankenField, VC3_JankenField}
        JankenVoice1Field = New GroupBox(2) {VC1_JankenVoice1Field, VC2_JankenVoice1Field, VC3_JankenVoice1Field}
        JankenVoice2Field = New GroupBox(2) {VC1_JankenVoice2Field, VC2_JankenVoice2Field, VC3_JankenVoice2Field}
        JankenVoice3Field = New GroupBox(2) {VC1_JankenVoice3Field, VC2_JankenVoice3Field, VC3_JankenVoice3Field}
        VC_JudgmentField = New GroupBox(2) {VC1_JudgmentField, VC2_JudgmentField, VC3_JudgmentField}
        PWVoiceField = New GroupBox(2) {VC1_PWVoiceField, VC2_PWVoiceField, VC3_PWVoiceField}
        CWVoiceField = New GroupBox(2) {VC1_CWVoiceField, VC2_CWVoiceField, VC3_CWVoiceField}
        DrawVoiceField = New GroupBox(2) {VC1_DrawVoiceField, VC2_DrawVoiceField, VC3_DrawVoiceField}
        TimeOverVoiceField = New GroupBox(2) {VC1_TimeOverVoiceField, VC2_TimeOverVoiceField, VC3_TimeOverVoiceField}
        VC_NextJankenField = New GroupBox(2) {VC1_NextJankenField, VC2_NextJankenField, VC3_NextJankenField}
        PWNextVoiceField = New GroupBox(2) {VC1_PWNextVoiceField, VC2_PWNextVoiceField, VC3_PWNextVoiceField}
        CWNextVoiceField = New GroupBox(2) {VC1_CWNextVoiceField, VC2_CWNextVoiceField, VC3_CWNextVoiceField}
        VC_TurnsField = New GroupBox(2) {VC1_TurnsField, VC2_TurnsField, VC3_TurnsField}
        TurnsVoice1Field = New GroupBox(2) {VC1_TurnsVoice1Field, VC2_TurnsVoice1Field, VC3_TurnsVoice1Field}
        TurnsVoice2Field = New GroupBox(2) {VC1_TurnsVoice2Field, VC2_TurnsVoice2Field, VC3_TurnsVoice2Field}
        VC_LaterField = New GroupBox(2) {VC1_LaterField, VC2_LaterField, VC3_LaterField}
        VC_MoreEventField = New GroupBox(2) {VC1_MoreEventField, VC2_MoreEventField, VC3_MoreEventField}
        MoreEventVoiceField = New GroupBox(2) {VC1_MoreEventVoiceField, VC2_MoreEventVoiceField, VC3_MoreEventVoiceField}
        MoreYesVoiceField = New GroupBox(2) {VC1_MoreYesVoiceField, VC2_MoreYesVoiceField, VC3_MoreYesVoiceField}
        MoreNoVoiceField = New GroupBox(2) {VC1_MoreNoVoiceField, VC2_MoreNoVoiceField, VC3_MoreNoVoiceField}
        ' PageMoveField1 and PageMoveField2 take the WC1 to WC3 controls even though they sit
        ' among the VC arrays. Each line is an independent assignment, so where a line sits does
        ' not change what it produces.
        PageMoveField1 = New GroupBox(2) {WC1_PageMoveField1, WC2_PageMoveField1, WC3_PageMoveField1}
        PageMoveField2 = New GroupBox(2) {WC1_PageMoveField2, WC2_PageMoveField2, WC3_PageMoveField2}
        VC_DummyField = New GroupBox(2) {VC1_DummyField, VC2_DummyField, VC3_DummyField}
        ' The EC arrays cover the event controls. EventList, LabelList, ScriptList and
        ' ScriptSubList are ListBox arrays, each holding one list per set.
        EventList = New ListBox(2) {EC1_EventList, EC2_EventList, EC3_EventList}
        RouteSetBtn = New Button(2) {EC1_RouteSetBtn, EC2_RouteSetBtn, EC3_RouteSetBtn}
        LabelList = New ListBox(2) {EC1_LabelList, EC2_LabelList, EC3_LabelList}
        LabelAddBtn = New Button(2) {EC1_LabelAddBtn, EC2_LabelAddBtn, EC3_LabelAddBtn}
        LabelDelBtn = New Button(2) {EC1_LabelDelBtn, EC2_LabelDelBtn, EC3_LabelDelBtn}
        ScriptList = New ListBox(2) {EC1_ScriptList, EC2_ScriptList, EC3_ScriptList}
        ScriptSubList = New ListBox(2) {EC1_ScriptSubList, EC2_ScriptSubList, EC3_ScriptSubList}
        ' ScriptAddCmb is a ComboBox array paired by set index with ScriptAddBtn, ScriptEditBtn,
        ' ScriptDelBtn and ScriptAllDelBtn.
        ScriptAddCmb = New ComboBox(2) {EC1_ScriptAddCmb, EC2_ScriptAddCmb, EC3_ScriptAddCmb}
        ScriptAddBtn = New Button(2) {EC1_ScriptAddBtn, EC2_ScriptAddBtn, EC3_ScriptAddBtn}
        ScriptEditBtn = New Button(2) {EC1_ScriptEditBtn, EC2_ScriptEditBtn, EC3_ScriptEditBtn}
        ScriptDelBtn = New Button(2) {EC1_ScriptDelBtn, EC2_ScriptDelBtn, EC3_ScriptDelBtn}
        ScriptAllDelBtn = New Button(2) {EC1_ScriptAllDelBtn, EC2_ScriptAllDelBtn, EC3_ScriptAllDelBtn}
        ScriptMoveField = New GroupBox(2) {EC1_ScriptMoveField, EC2_ScriptMoveField, EC3_ScriptMoveField}
        ' ScriptUpBtn and ScriptDownBtn are gathered separately from their ScriptMoveField group
        ' box, so both the container and its buttons can be reached by set index.
        ScriptUpBtn = New Button(2) {EC1_ScriptUpBtn, EC2_ScriptUpBtn, EC3_ScriptUpBtn}
        ScriptDownBtn = New Button(2) {EC1_ScriptDownBtn, EC2_ScriptDownBtn, EC3_ScriptDownBtn}
        ' Running this method again builds new array objects over the same controls. Code that
        ' kept a reference to an earlier array still reaches the same controls, because only
        ' references are stored.
        EventPrevBtn = New Button(2) {EC1_PrevBtn, EC2_PrevBtn, EC3_PrevBtn}
    End Sub
#End Region
End Class
