''' <summary>
''' Gathers every setting of one game project into public fields, with no properties, validation or
''' behaviour besides the constructor. Scalar fields start at their type defaults (0 for numbers,
''' False for Booleans, Nothing for Strings) and keep them until outside code assigns values. Array
''' fields are declared without a size, so each is Nothing until New runs. New then gives every one
''' of them upper bound 2, which is three elements, the same count as the Char1 to Char3 field
''' groups. Nothing in the class reads one field to decide another, so any consistency between
''' fields rests with the code that fills them.
''' </summary>
Public Class ProjectSetting

    '****************************************
    '*　各値
    '**************************************** 
    'バージョン情報（エディタで使用）
    Public VersionInfo As Integer

    ''' <summary>
    ''' Strings here start as Nothing rather than an empty string, so reading TittleText or any
    ''' other String field before it is assigned yields Nothing, and calling a member such as Length
    ''' on it would throw.
    ''' </summary>
    Public TittleText As String                 'タイトル文字
    ''' <summary>
    ''' Image, sound and script entries are held only as Strings; the class never opens or checks
    ''' what they name.
    ''' </summary>
    Public IconImg As String                    'アイコン用画像
    Public TittleImg As String                  'タイトル用画像
    Public PRImg As String                      'PR用画像
    Public TittleBGM As String                  'タイトル用BGM
    Public TittleSE As String                   'タイトル用SE
    ''' <summary>
    ''' Being a Short, it accepts any value from -32768 to 32767. New never reads it, so the
    ''' per-character arrays get three slots whatever CharCount holds.
    ''' </summary>
    Public CharCount As Short                   '使用キャラ数（デフォルト 3）
    ''' <summary>
    ''' PlayMode is a bare Short, so a value outside the listed 0 to 2, such as 5, is stored without
    ''' error; any reader has to decide how to treat it.
    ''' </summary>
    Public PlayMode As Short                    '再生モード（0:戦績制 1:3本制 2:勝ち抜き制）
    Public T_OptCheck1 As Boolean               'タイトルボタンオプション

    Public StartBtnImg As String                'スタートボタン用画像（通常時）
    Public StartRolloverImg As String           'スタートボタン用画像（ロールオーバー時）
    ''' <summary>
    ''' Left and top are independent Integers with no bounds, so negative or very large positions
    ''' are stored exactly as given.
    ''' </summary>
    Public StartBtnLeft As Integer              'スタートボタン座標（左）
    Public StartBtnTop As Integer               'スタートボタン座標（上）
    
    ''' <summary>
    ''' The start, exit and extra buttons have no size fields of their own, so this single width and
    ''' height pair is the only size the class holds for all three.
    ''' </summary>
    Public T_BtnWidth As Integer                'ボタン幅（全ボタンから参照）
    Public T_BtnHeight As Integer               'ボタン高さ（全ボタンから参照）
    Public ExitBtnImg As String                 'ゲーム終了ボタン用画像（通常時）
    Public ExitRolloverImg As String            'ゲーム終了ボタン用画像（ロールオーバー時）
    Public ExitBtnLeft As Integer               'ゲーム終了ボタン座標（左）
    Public ExitBtnTop As Integer                'ゲーム終了ボタン座標（上）
    Public ExtraBtnImg As String                'エクストラボタン用画像（通常時）
    Public ExtraRolloverImg As String           'エクストラボタン用画像（ロールオーバー時）
    Public ExtraBtnLeft As Integer              'エクストラボタン座標（左）
    Public ExtraBtnTop As Integer               'エクストラボタン座標（上）

    ''' <summary>
    ''' The three volumes are plain Integers with no range enforced here; for example, -10 or 1000
    ''' is kept exactly as assigned.
    ''' </summary>
    Public BGMVolume As Integer                 'タイトル用BGMの音量
    Public SEVolume As Integer                  'タイトル用SEの音量
    Public VoiceVolume As Integer               'タイトル用VoiceWAVの音量
    Public VC_OptCheck As Boolean               '複数キャラオプション

    Public MsgSpeed As Integer                  'メッセージスピード
    Public ScreenMode As Short                  '画面の初期モード（0:最大化なし 1:最大化あり）
    ''' <summary>
    ''' Resol_Width and Resol_Height keep their values even when ScreenSize is 0 or 1; nothing here
    ''' clears or checks them when the size mode changes.
    ''' </summary>
    Public ScreenSize As Short                  '画面の初期サイズ（0:640*480 1:800*600 2:カスタム解像度）
    Public Resol_Width As Integer               'カスタム解像度（幅）
    Public Resol_Height As Integer              'カスタム解像度（高さ）

    ''' <summary>
    ''' The five CS_OptCheck flags are separate Booleans, all False after construction, and nothing
    ''' in this class ties a flag to the fields it switches.
    ''' </summary>
    Public CS_OptCheck1 As Boolean              'カスタムBGオプション
    Public CS_OptCheck2 As Boolean              'カスタムフレームオプション
    Public CS_OptCheck3 As Boolean              'カスタムメッセージボックスオプション
    Public CS_OptCheck4 As Boolean              'カスタムテキストオプション
    Public CS_OptCheck5 As Boolean              'キャラ名前欄オプション

    ''' <summary>
    ''' CS_BGImg is stored exactly as assigned; any change of extension tied to the maximised screen
    ''' mode is not made by this class.
    ''' </summary>
    Public CS_BGImg As String                   'カスタムBG用画像（拡張子は画面は最大化有無で毎回変わる）
    ''' <summary>
    ''' The colour is split into four Bytes in A, R, G, B order, each limited to 0 to 255, so opaque
    ''' white is 255, 255, 255, 255. Converting a number outside that range, such as 300, into one
    ''' of them raises an OverflowException instead of wrapping. All eight colour groups in the
    ''' class use this same four-Byte split.
    ''' </summary>
    Public CS_BGColorA As Byte                  '背景用の色（透明チェックが無い場合）
    Public CS_BGColorR As Byte
    Public CS_BGColorG As Byte
    Public CS_BGColorB As Byte
    ''' <summary>
    ''' Each character button has a normal image, a rollover image and a left/top position, while
    ''' its size exists only in the shared CS_BtnWidth and CS_BtnHeight pair.
    ''' </summary>
    Public Char1BtnImg As String                'キャラ1選択ボタン用画像（通常時）
    Public Char1RolloverImg As String           'キャラ1選択ボタン用画像（ロールオーバー時）
    Public Char1BtnLeft As Integer              'キャラ1選択ボタン座標（左）
    Public Char1BtnTop As Integer               'キャラ1選択ボタン座標（上）

    Public CS_BtnWidth As Integer               'ボタン幅（全ボタンから参照）
    Public CS_BtnHeight As Integer              'ボタン高さ（全ボタンから参照）
    Public Char2BtnImg As String                'キャラ2選択ボタン用画像（通常時）
    Public Char2RolloverImg As String           'キャラ2選択ボタン用画像（ロールオーバー時）
    Public Char2BtnLeft As Integer              'キャラ2選択ボタン座標（左）
    Public Char2BtnTop As Integer               'キャラ2選択ボタン座標（上）
    Public Char3BtnImg As String                'キャラ3選択ボタン用画像（通常時）
    Public Char3RolloverImg As String           'キャラ3選択ボタン用画像（ロールオーバー時）
    Public Char3BtnLeft As Integer              'キャラ3選択ボタン座標（左）
    Public Char3BtnTop As Integer               'キャラ3選択ボタン座標（上）
    ''' <summary>
    ''' Unlike the scalar options around it, CS_ZOrder is an Integer array. New sizes it to three
    ''' elements, all starting at 0.
    ''' </summary>
    Public CS_ZOrder() As Integer               '重なり順（0:指定した順に表示　1:左が一番下　2:右が一番下）
    ''' <summary>
    ''' CharPrevMode, IntroPrevChar and DecidPrevChar are Shorts with no range check, so values
    ''' other than the listed 0 and 1 are stored unchanged.
    ''' </summary>
    Public CharPrevMode As Short                '紹介/決定（0:紹介　1:決定）
    Public IntroPrevChar As Short               '紹介時決定に使う（0:指定順に　1:ランダム）

    Public Char1IntroImg As String              'キャラ1紹介用画像
    Public Char2IntroImg As String              'キャラ2紹介用画像
    Public Char3IntroImg As String              'キャラ3紹介用画像
    ''' <summary>
    ''' The intro image has its own position and size, independent of the decision image fields
    ''' further down. Width and height stay 0 until assigned, so an unset intro area has no size.
    ''' </summary>
    Public IntroLeft As Integer                 '紹介画像の表示座標（左）
    Public IntroTop As Integer                  '紹介画像の表示座標（上）
    Public IntroWidth As Integer                '紹介画像のサイズ（横）
    Public IntroHeight As Integer               '紹介画像のサイズ（縦）
    Public DecidPrevChar As Short               '決定時に使う（0:指定順に 1:ランダム）
    Public Char1DecidImg As String              'キャラ1決定用画像
    Public Char2DecidImg As String              'キャラ2決定用画像
    Public Char3DecidImg As String              'キャラ3決定用画像
    Public DecidLeft As Integer                 '決定画像の表示座標（左）
    Public DecidTop As Integer                  '決定画像の表示座標（上）
    Public DecidWidth As Integer                '決定画像のサイズ（横）
    Public DecidHeight As Integer               '決定画像のサイズ（縦）
    Public CS_FrameImg As String                'フレーム用画像
    ''' <summary>
    ''' The message window is four separate Integers. For example, left 20, top 300, width 600 and
    ''' height 160 describe an area whose right edge is at x 620 and whose bottom edge is at y 460.
    ''' </summary>
    Public CS_MsgWndLeft As Integer             'メッセージウィンドウの座標（左）
    Public CS_MsgWndTop As Integer              'メッセージウィンドウの座標（上）
    Public CS_MsgWndWidth As Integer            'メッセージウィンドウサイズ（横）
    Public CS_MsgWndHeight As Integer           'メッセージウィンドウサイズ（縦）
    Public CS_MsgWndBGColorA As Byte            'メッセージボックスの背景色（透明チェックが無い場合）
    Public CS_MsgWndBGColorR As Byte
    Public CS_MsgWndBGColorG As Byte
    Public CS_MsgWndBGColorB As Byte
    ''' <summary>
    ''' The transparency flag and the background colour bytes above are independent fields; setting
    ''' CS_BgOptCheck does not alter CS_MsgWndBGColorA or any other colour byte.
    ''' </summary>
    Public CS_BgOptCheck As Boolean              '背景オプション（透明）
    Public CS_FontColorA As Byte                'テキストフォントの色(透明度)
    Public CS_FontColorR As Byte
    Public CS_FontColorG As Byte
    Public CS_FontColorB As Byte
    ''' <summary>
    ''' The font style is a Short, so the listed 0 to 2 are not enforced and any other number is
    ''' kept as given.
    ''' </summary>
    Public CS_FontStyle As Short                '(0:標準 1:太字 2:イタリック)
    Public CS_ShadowColorA As Byte             'テキスト影の色(透明度)
    Public CS_ShadowColorR As Byte
    Public CS_ShadowColorG As Byte
    Public CS_ShadowColorB As Byte
    ''' <summary>
    ''' CS_ShadowOpt only stores a flag; the shadow colour bytes keep their values whether it is
    ''' True or False.
    ''' </summary>
    Public CS_ShadowOpt As Boolean              '影オプション
    Public MsgPrevChar As Short                 '(0:プレイヤー　1:コンピュータ)
    ''' <summary>
    ''' Char1Msg to Char3Msg are one String per character in separate fields, unlike the message
    ''' arrays further down, which hold their per-character values as slots of one array.
    ''' </summary>
    Public Char1Msg As String                   '使いそうなメッセージ(キャラ1)
    Public Char2Msg As String                   '使いそうなメッセージ(キャラ2)
    Public Char3Msg As String                   '使いそうなメッセージ(キャラ3)
    Public CS_BGM As String                     'キャラ選択BGM
    Public CS_SE As String                      'キャラ選択SE
    Public Char1Voice As String                 'キャラ1選択時の声
    Public Char2Voice As String                 'キャラ2選択時の声
    Public Char3Voice As String                 'キャラ3選択時の声

    ''' <summary>
    ''' The MC group repeats the CS message box, font and shadow layout under its own names, so
    ''' values set in one group are not shared with the other.
    ''' </summary>
    Public MC_OptCheck1 As Boolean              '顔をアニメ動作させるオプション
    Public MC_OptCheck2 As Boolean              'ボタンオプション
    Public MC_OptCheck3 As Boolean              'メッセージウィンドウオプション
    Public MC_OptCheck4 As Boolean              '残りHPオプション
    ''' <summary>
    ''' The hand images are single Strings, not per-character arrays, so one set exists for all
    ''' three characters.
    ''' </summary>
    Public RockImg As String                    'グー（手）画像
    Public ScissorsImg As String                'チョキ（手）画像
    Public PaperImg As String                   'パー（手）画像
    Public MC_FrameImg As String                'フレーム用画像
    Public MC_MsgWndBGColorA As Byte            'メッセージボックスの背景色（透明チェックが無い場合）
    Public MC_MsgWndBGColorR As Byte
    Public MC_MsgWndBGColorG As Byte
    Public MC_MsgWndBGColorB As Byte
    Public MC_BgOptCheck As Boolean             '背景オプション（透明）
    Public MC_FontColorA As Byte                'テキストフォントの色(透明度)
    Public MC_FontColorR As Byte
    Public MC_FontColorG As Byte
    Public MC_FontColorB As Byte
    Public MC_FontStyle As Short                '(0:標準 1:太字 2:イタリック)
    Public MC_ShadowColorA As Byte              'テキスト影の色(透明度)
    Public MC_ShadowColorR As Byte
    Public MC_ShadowColorG As Byte
    Public MC_ShadowColorB As Byte
    Public MC_ShadowOpt As Boolean              '影オプション
    Public MC_RectColorA As Byte                '四角形の色
    Public MC_RectColorR As Byte
    Public MC_RectColorG As Byte
    Public MC_RectColorB As Byte
    ''' <summary>
    ''' LifeOpt, LifeImgSize and LifeFontStyle are Shorts with no range check and start at 0.
    ''' </summary>
    Public LifeOpt As Short                     'HPオプション（0:ゲージ　1:画像）
    Public LifeImgSize As Short                 'HP描画表示用（0:キャンバスと同じ　1:自分の大きさ）
    Public LifeFontStyle As Short               'HP文字のフォントの太さ（0:標準　1:太字　2:イタリック）
    ''' <summary>
    ''' StandImgWidth and StandImgHeight have no range enforced here and stay 0 until assigned.
    ''' </summary>
    Public StandImgWidth As Integer
    Public StandImgHeight As Integer
    Public ChoiceSE As String                   '選択時に音を鳴らしたい場合
    Public ClickSE As String                    '決定時に音を鳴らしたい場合

    ''' <summary>
    ''' Each array from here on is indexed 0 to 2 once New has run. A slot starts at 0, False or
    ''' Nothing according to its element type.
    ''' </summary>
    Public JankenMode() As Short               'じゃんけんの勝負（0:2本勝負　1:3本勝負）
    Public MainImg() As String                  'キャラ別メイン用画像
    Public COMFaceImg() As String               'キャラ別コンピュータ顔用画像
    ''' <summary>
    ''' There are six P_LifeImg fields, for remaining values 1 through 6, so a life count above 6
    ''' has no image field to match it.
    ''' </summary>
    Public P_LifeCount() As Short               '最大のライフ数（プレイヤー）
    Public P_OptCheck() As Boolean              '1つでも勝っていたら勝つ
    Public P_LifeImg1() As String               '残りのプレイヤーライフ値：1用画像
    Public P_LifeImg2() As String               '残りのプレイヤーライフ値：2用画像
    Public P_LifeImg3() As String               '残りのプレイヤーライフ値：3用画像
    Public P_LifeImg4() As String               '残りのプレイヤーライフ値：4用画像
    Public P_LifeImg5() As String               '残りのプレイヤーライフ値：5用画像
    Public P_LifeImg6() As String               '残りのプレイヤーライフ値：6用画像
    ''' <summary>
    ''' The computer side mirrors the player side field for field, with its own count, flag and six
    ''' life image arrays.
    ''' </summary>
    Public C_LifeCount() As Short               '最大のコンピュータライフ数
    Public C_OptCheck() As Boolean              '1つでも勝っていたら勝つ
    Public C_LifeImg1() As String               '残りのコンピュータライフ値：1用画像
    Public C_LifeImg2() As String               '残りのコンピュータライフ値：2用画像
    Public C_LifeImg3() As String               '残りのコンピュータライフ値：3用画像
    Public C_LifeImg4() As String               '残りのコンピュータライフ値：4用画像
    Public C_LifeImg5() As String               '残りのコンピュータライフ値：5用画像
    Public C_LifeImg6() As String               '残りのコンピュータライフ値：6用画像
    ''' <summary>
    ''' WaitTime holds one Integer per slot, with no unit or range enforced here.
    ''' </summary>
    Public WaitTime() As Integer                'タイムアップまでの時間
    Public PW_Img() As String                   'プレイヤーウィンナー時用画像
    Public PW_COMFaceImg() As String            'プレイヤーウィンナー時の相手用画像
    Public CW_Img() As String                   'コンピュータウィンナー時用画像
    Public CW_COMFaceImg() As String            'コンピュータウィンナー時の相手用画像
    Public DrawImg() As String                  '引き分け時用画像
    Public Draw_COMFaceImg() As String          '引き分け時の相手用画像
    Public TurnsLeftImg() As String             '残りターン制時の左右画像（一律に使う）
    Public TurnsRightImg() As String            '残りターン制時の左右画像
    ''' <summary>
    ''' The player has only left and right face images, while the computer has an extra centre
    ''' image, C_CenterFaceImg.
    ''' </summary>
    Public P_LeftFaceImg() As String            'プレイヤーの左手（相手から見て）画像
    Public P_RightFaceImg() As String           'プレイヤーの右手（相手から見て）画像
    Public C_LeftFaceImg() As String            'コンピュータの左手（相手から見て）画像
    Public C_RightFaceImg() As String           'コンピュータの右手（相手から見て）画像
    Public C_CenterFaceImg() As String          'コンピュータの真ん中手（相手から見て）画像
    Public Opening() As Boolean                 'オープニングショーをON/OFF
    Public MoreOptCheck() As Boolean            'もうワンダーランドオプション
    Public SubEnding() As Boolean               '補足エンディングオプション
    ''' <summary>
    ''' Event1 to Event10 are ten parallel Short arrays, so one slot index spans ten fields; for
    ''' example, Event3(1) is the third event value for slot 1.
    ''' </summary>
    Public Event1() As Short                    '使用イベント数（1つ目）
    Public Event2() As Short
    Public Event3() As Short
    Public Event4() As Short
    Public Event5() As Short
    Public Event6() As Short                    '使用イベント数（6つ目）
    Public Event7() As Short
    Public Event8() As Short
    Public Event9() As Short
    Public Event10() As Short                   '使用イベント数（10つ目）
    Public MoreEventImg() As String             'もうある場合のイベント時用画像
    Public MoreEventCOMFaceImg() As String      'もうある場合のイベント時用顔画像
    Public MoreYesImg() As String               'もうある場合の選択時用画像
    Public MoreYesCOMFaceImg() As String        'もうある場合の選択時用顔画像
    Public MoreNoImg() As String                'もうない場合の選択時用画像
    Public MoreNoCOMFaceImg() As String         'もうない場合の選択時用顔画像
    ''' <summary>
    ''' PlayBGM and MoreBGM each hold one String per slot, separate from the scalar title, selection
    ''' and game-over BGM fields.
    ''' </summary>
    Public PlayBGM() As String                  '再生する予定のBGM
    Public MoreBGM() As String                  '再生する予定のもうBGM

    Public StartingMsg() As String              'オープニングメッセージ
    ''' <summary>
    ''' JankenMsg1 to JankenMsg3 are three parallel arrays rather than one two-dimensional array, so
    ''' a slot's three messages sit at the same index across three fields.
    ''' </summary>
    Public JankenMsg1() As String               'じゃんけんメッセージ（1つ目）
    Public JankenMsg2() As String
    Public JankenMsg3() As String               'じゃんけんメッセージ（3つ目）
    Public PW_Msg() As String                   'プレイヤーウィンナー時メッセージ
    Public CW_Msg() As String                   'コンピュータウィンナー時メッセージ
    Public DrawMsg() As String                  '引き分け時メッセージ
    Public TimeOverMsg() As String              'タイムオーバー時メッセージ
    Public PW_NextMsg() As String               'プレイヤーウィンナー時の掛け合いメッセージ
    Public CW_NextMsg() As String               'コンピュータウィンナー時の掛け合いメッセージ
    Public TurnsMsg1() As String                '残りターン制時メッセージ（1つ目）
    Public TurnsMsg2() As String
    ''' <summary>
    ''' LaterMsg1 to LaterMsg4 are four parallel arrays, indexed the same way as the other message
    ''' arrays.
    ''' </summary>
    Public LaterMsg1() As String                '使用イベントメッセージ（1つ目）
    Public LaterMsg2() As String
    Public LaterMsg3() As String
    Public LaterMsg4() As String                '使用イベントメッセージ（4つ目）
    Public MoreEventMsg() As String             'もうある場合のイベントメッセージ
    Public MoreYesMsg() As String               'もうある場合の選択メッセージ
    Public MoreNoMsg() As String                'もうない場合の選択メッセージ
    '000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000
    Public StartingVoice() As String            'オープニングの声
    ''' <summary>
    ''' The voice arrays follow the message arrays' per-slot layout, but there are 15 voice fields
    ''' against 19 message fields, and the four LaterMsg arrays have no voice counterpart.
    ''' </summary>
    Public JankenVoice1() As String             'じゃんけんの声（1つ目）
    Public JankenVoice2() As String
    Public JankenVoice3() As String             'じゃんけんの声（3つ目）
    Public PW_Voice() As String                 'プレイヤーウィンナー時の声
    Public CW_Voice() As String                 'コンピュータウィンナー時の声
    Public DrawVoice() As String                '引き分け時の声
    Public TimeOverVoice() As String            'タイムオーバー時の声
    Public PW_NextVoice() As String             'プレイヤーウィンナー時掛け声の声
    Public CW_NextVoice() As String             'コンピュータウィンナー時掛け声の声
    Public TurnsVoice1() As String              '残りタイムアップの声（1つ目）
    Public TurnsVoice2() As String
    Public MoreEventVoice() As String           'もうある場合のイベントの声
    Public MoreYesVoice() As String             'もうある場合の選択時の声
    Public MoreNoVoice() As String              'もうない場合の選択時の声
    '000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000
    Public OpeningScript() As String            'オープニングのシナリオ
    ''' <summary>
    ''' Each script array holds one String per slot; the ten event scripts are split into
    ''' EventScript1 to EventScript5 and EventScript6 to EventScript10, with the two ending scripts
    ''' declared between them.
    ''' </summary>
    Public EventScript1() As String             'イベント1つ目のシナリオ
    Public EventScript2() As String
    Public EventScript3() As String
    Public EventScript4() As String
    Public EventScript5() As String             'イベント5つ目のシナリオ
    Public SubEndingScript() As String          '補足エンディングのシナリオ
    Public EndingScript() As String             '真のエンディングシナリオ
    Public EventScript6() As String             'イベント6つ目のシナリオ
    Public EventScript7() As String
    Public EventScript8() As String
    Public EventScript9() As String
    Public EventScript10() As String            'イベント10つ目のシナリオ
    Public GameOverScript() As String           'ゲームオーバーシナリオ
    ''' <summary>
    ''' RouteSetting is a jagged array, an array of String arrays. Only its outer level is sized by
    ''' New, so RouteSetting(0) through RouteSetting(2) are Nothing, and reading RouteSetting(0)(0)
    ''' before an inner array is assigned throws a NullReferenceException.
    ''' </summary>
    Public RouteSetting()() As String           '遷移設定

    ''' <summary>
    ''' The game-over settings are scalars, not per-slot arrays, with one common image plus one
    ''' image field per character.
    ''' </summary>
    Public GO_OptCheck As Boolean                'ゲームオーバー時オプション
    Public GO_CommonImg As String               'ゲームオーバー時使用画像（共通）
    Public GO_Char1Img As String                'ゲームオーバー時使用画像（キャラ1）
    Public GO_Char2Img As String                'ゲームオーバー時使用画像（キャラ2）
    Public GO_Char3Img As String                'ゲームオーバー時使用画像（キャラ3）
    ''' <summary>
    ''' GO_PrevChar is a Short with no range check and starts at 0.
    ''' </summary>
    Public GO_PrevChar As Short                 'ゲームオーバー時使用キャラ
    Public GO_BGM As String                     'ゲームオーバー時使用BGM
    Public StaffrollMsg As String               'スタッフロール（エディタは権利のみ用動作させる）
    ''' <summary>
    ''' StaffrollMode is a Short, so values other than the listed 0 and 1 are kept unchanged.
    ''' </summary>
    Public StaffrollMode As Short               'スタッフロールの動作モード（0:下から上　1:中央表示)
    ''' <summary>
    ''' SR_BGM is a single String and stays Nothing until assigned, like the other sound fields.
    ''' </summary>
    Public SR_BGM As String
    Public SR_PrevImg As String                 'スタッフロール時使用画像（設定ファイルは上と同じ動作のみ ）

    ''' <summary>
    ''' New does nothing but size the array fields, leaving every scalar at its default. An instance
    ''' can therefore be indexed 0 to 2 right after construction but holds no project data. Any
    ''' later ReDim of these fields without Preserve would discard what they hold.
    ''' </summary>
    Public Sub New()
        ' ReDim X(2) sets the upper bound, not the length, so the array gets indices 0, 1 and 2.
        ReDim CS_ZOrder(2)
        ReDim JankenMode(2)             'じゃんけんの勝負（0:2本勝負　1:3本勝負）
        ReDim MainImg(2)                 'キャラ別メイン用画像                          
        ReDim COMFaceImg(2)              'キャラ別コンピュータ顔用画像                
        ' The new Short and Boolean slots read 0 and False; for example, P_LifeCount(0) is 0 until
        ' assigned.
        ReDim P_LifeCount(2)                                      '最大のライフ数（プレイヤー）
        ReDim P_OptCheck(2)                                       '1つでも勝っていたら勝つ
        ' Six image arrays per side, each with three slots, give 18 player life image entries and
        ' 18 computer ones.
        ReDim P_LifeImg1(2)                                       '残りのプレイヤーライフ値：1用画像
        ReDim P_LifeImg2(2)                                       '残りのプレイヤーライフ値：2用画像
        ReDim P_LifeImg3(2)                                       '残りのプレイヤーライフ値：3用画像
        ReDim P_LifeImg4(2)                                       '残りのプレイヤーライフ値：4用画像
        ReDim P_LifeImg5(2)                                       '残りのプレイヤーライフ値：5用画像
        ReDim P_LifeImg6(2)                                       '残りのプレイヤーライフ値：6用画像
        ReDim C_LifeCount(2)                                      '最大のコンピュータライフ数
        ReDim C_OptCheck(2)                                       '1つでも勝っていたら勝つ
        ReDim C_LifeImg1(2)                                       '残りのコンピュータライフ値：1用画像
        ReDim C_LifeImg2(2)                                       '残りのコンピュータライフ値：2用画像
        ReDim C_LifeImg3(2)                                       '残りのコンピュータライフ値：3用画像
        ReDim C_LifeImg4(2)                                       '残りのコンピュータライフ値：4用画像
        ReDim C_LifeImg5(2)                                       '残りのコンピュータライフ値：5用画像
        ReDim C_LifeImg6(2)                                       '残りのコンピュータライフ値：6用画像
        ReDim WaitTime(2)                                        'タイムアップまでの時間
        ReDim PW_Img(2)                                          'プレイヤーウィンナー時用画像
        ReDim PW_COMFaceImg(2)                                   'プレイヤーウィンナー時の相手用画像
        ReDim CW_Img(2)                                          'コンピュータウィンナー時用画像
        ReDim CW_COMFaceImg(2)                                   'コンピュータウィンナー時の相手用画像
        ReDim DrawImg(2)                                         '引き分け時用画像
        ReDim Draw_COMFaceImg(2)                                 '引き分け時の相手用画像
        ReDim TurnsLeftImg(2)                                    '残りターン制時の左右画像（一律に使う）
        ReDim TurnsRightImg(2)                                   '残りターン制時の左右画像
        ReDim P_LeftFaceImg(2)                                   'プレイヤーの左手（相手から見て）画像
        ReDim P_RightFaceImg(2)                                  'プレイヤーの右手（相手から見て）画像
        ReDim C_LeftFaceImg(2)                                   'コンピュータの左手（相手から見て）画像
        ReDim C_RightFaceImg(2)                                  'コンピュータの右手（相手から見て）画像
        ReDim C_CenterFaceImg(2)                                 'コンピュータの真ん中手（相手から見て）画像
        ReDim Opening(2)                                         'オープニングショーをON/OFF
        ReDim MoreOptCheck(2)                                    'もうワンダーランドオプション
        ReDim SubEnding(2)                                       '補足エンディングオプション
        ' Ten Event arrays of three slots each give thirty Short values, all 0 after construction.
        ReDim Event1(2)                                          '使用イベント数（1つ目）
        ReDim Event2(2)                                          '使用イベント数（2つ目）
        ReDim Event3(2)                                          '使用イベント数（3つ目）
        ReDim Event4(2)                                          '使用イベント数（4つ目）
        ReDim Event5(2)                                          '使用イベント数（5つ目）
        ReDim Event6(2)                                          '使用イベント数（6つ目）
        ReDim Event7(2)                                          '使用イベント数（7つ目）
        ReDim Event8(2)                                          '使用イベント数（8つ目）
        ReDim Event9(2)                                          '使用イベント数（9つ目）
        ReDim Event10(2)                                         '使用イベント数（10つ目）
        ReDim MoreEventImg(2)                                    'もうある場合のイベント時用画像
        ReDim MoreEventCOMFaceImg(2)                             'もうある場合のイベント時用顔画像
        ReDim MoreYesImg(2)                                      'もうある場合の選択時用画像
        ReDim MoreYesCOMFaceImg(2)                               'もうある場合の選択時用顔画像
        ReDim MoreNoImg(2)                                       'もうない場合の選択時用画像
        ReDim MoreNoCOMFaceImg(2)                                'もうない場合の選択時用顔画像
        ReDim PlayBGM(2)                                         '再生する予定のBGM
        ReDim MoreBGM(2)                                         '再生する予定のもうBGM
        ' Every message slot starts as Nothing, not an empty string.
        ReDim StartingMsg(2)                                     'オープニングメッセージ
        ReDim JankenMsg1(2)                                      'じゃんけんメッセージ（1つ目）
        ReDim JankenMsg2(2)                                      'じゃんけんメッセージ（2つ目）
        ReDim JankenMsg3(2)                                      'じゃんけんメッセージ（3つ目）
        ReDim PW_Msg(2)                                          'プレイヤーウィンナー時メッセージ
        ReDim CW_Msg(2)                                          'コンピュータウィンナー時メッセージ
        ReDim DrawMsg(2)                                         '引き分け時メッセージ
        ReDim TimeOverMsg(2)                                     'タイムオーバー時メッセージ
        ReDim PW_NextMsg(2)                                      'プレイヤーウィンナー時の掛け合いメッセージ
        ReDim CW_NextMsg(2)                                      'コンピュータウィンナー時の掛け合いメッセージ
        ReDim TurnsMsg1(2)                                       '残りターン制時メッセージ（1つ目）
        ReDim TurnsMsg2(2)                                       '残りターン制時メッセージ（2つ目）
        ReDim LaterMsg1(2)                                       '使用イベントメッセージ（1つ目）
        ReDim LaterMsg2(2)                                       '使用イベントメッセージ（2つ目）
        ReDim LaterMsg3(2)                                       '使用イベントメッセージ（3つ目）
        ReDim LaterMsg4(2)                                       '使用イベントメッセージ（4つ目）
        ReDim MoreEventMsg(2)                                    'もうある場合のイベントメッセージ
        ReDim MoreYesMsg(2)                                      'もうある場合の選択メッセージ
        ReDim MoreNoMsg(2)                                       'もうない場合の選択メッセージ
        '------------------------------------------------------------------------------------------------------
        ReDim StartingVoice(2)                                       'オープニングの声
        ' The voice arrays are sized the same way as the message arrays, with every slot Nothing.
        ReDim JankenVoice1(2)                                    'じゃんけんの声（1つ目）
        ReDim JankenVoice2(2)                                    'じゃんけんの声（2つ目）
        ReDim JankenVoice3(2)                                    'じゃんけんの声（3つ目）
        ReDim PW_Voice(2)                                        'プレイヤーウィンナー時の声
        ReDim CW_Voice(2)                                        'コンピュータウィンナー時の声
        ReDim DrawVoice(2)                                       '引き分け時の声
        ReDim TimeOverVoice(2)                                   'タイムオーバー時の声
        ReDim PW_NextVoice(2)                                    'プレイヤーウィンナー時掛け声の声
        ReDim CW_NextVoice(2)                                    'コンピュータウィンナー時掛け声の声
        ReDim TurnsVoice1(2)                                      '残りタイムアップの声（1つ目）
        ReDim TurnsVoice2(2)                                      '残りタイムアップの声（2つ目）
        ReDim MoreEventVoice(2)                                  'もうある場合のイベントの声
        ReDim MoreYesVoice(2)                                    'もうある場合の選択時の声
        ReDim MoreNoVoice(2)                                     'もうない場合の選択時の声
        '-----------------------------------------------------------------------------------------------------
        ReDim OpeningScript(2)                                    'オープニングのシナリオ
        ' The script arrays get three slots each, and their slots likewise start as Nothing.
        ReDim EventScript1(2)                                     'イベント1つ目のシナリオ
        ReDim EventScript2(2)                                     'イベント2つ目のシナリオ
        ReDim EventScript3(2)                                     'イベント3つ目のシナリオ
        ReDim EventScript4(2)                                     'イベント4つ目のシナリオ
        ReDim EventScript5(2)                                     'イベント5つ目のシナリオ
        ReDim SubEndingScript(2)                                  '補足エンディングのシナリオ
        ' EndingScript and GameOverScript are sized like the numbered event scripts, even though
        ' they are declared apart from them.
        ReDim EndingScript(2)
        ReDim EventScript6(2)                                     'イベント6つ目のシナリオ
        ReDim EventScript7(2)                                     'イベント7つ目のシナリオ
        ReDim EventScript8(2)                                     'イベント8つ目のシナリオ
        ReDim EventScript9(2)                                     'イベント9つ目のシナリオ
        ReDim EventScript10(2)                                    'イベント10つ目のシナリオ
        ReDim GameOverScript(2)
        ' Only the outer array of RouteSetting is created here. A String array must be assigned to
        ' RouteSetting(i) before RouteSetting(i)(j) can be read or written.
        ReDim RouteSetting(2)

    End Sub
End Class
