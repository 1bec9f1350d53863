' Copies the asset files a built game needs into the Img, BGM and Voice subfolders of the build
' folder. Each file goes through Crypto.Encryption with CryptoKey and a name from GetFileName.
' CharFileCopy handles one character's fixed assets and decides which to include from the project
' settings in ps, such as play mode, life option, janken mode, and the voice, COM face, MORE and
' game-over options. It hands extra life images to P_LifeImgFileCopy and C_LifeImgFileCopy.
' EventFileCopy passes that character's enabled scripts in a fixed order to ScriptFileCopy, which
' parses each script and copies the files its commands name. Every method reads ps, so ps must be
' loaded before any of them runs.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	
	'オプションチェックボックスのコントロール配列
	Public P_OptCheck() As CheckBox 'プレイヤーオプションチェックボックス
	''' <summary>
	''' Inside CharFileCopy's With ps block, .P_OptCheck, .C_OptCheck and .MoreOptCheck resolve to
	''' the ps members of the same names, not to these control arrays, and the rest of this file
	''' also reads the ps members.
	''' </summary>
	Public C_OptCheck() As CheckBox 'COMオプションチェックボックス
	Public MoreOptCheck() As CheckBox 'MOREイベントオプションチェックボックス
	
	'プロジェクトファイルから読み込んだデータを格納するクラス
	Public ps As ProjectSetting
	
	'アクティベーションされてるかどうか
	
	'キー関係
	'暗号化キー(16進文字列、HexBinConvert.HexToStringでCryptoKeyになる)
	Private Const PrimaryCode As String = "4D6A6C6974655F6474"
	Private Const SecondaryCode As String = "5F4B65795F32303236"
	
#Region "Windows フォーム デザイナによって生成されたコード "
#End Region
	
#Region "Build"
	'キャラファイルをコピーする関数
	Private Sub CharFileCopy(ByVal CharBtnImg As String, ByVal CharRolloverImg As String, ByVal IntroImg As String, ByVal DecidImg As String, ByVal CharVoice As String, ByVal GO_Img As String, ByVal i As Short, ByVal BuildFolderPath As String)
		
		' Every dotted name below is a ps member, and i selects the character's entry in each
		' per-character array.
		With ps
			
			' Only the character-select assets depend on ActivationFlag; everything after this If
			' block is copied whether or not the flag is set.
			If (ActivationFlag = True) Then
				
				'ボタン画像とロールオーバー画像のコピー
				If .PlayMode = 0 And .CS_OptCheck1 = False Then
					' Button and rollover images are copied only when PlayMode is 0 and
					' CS_OptCheck1 is off; any other play mode skips this whole block.
					Crypto.Encryption(CharBtnImg, BuildFolderPath & "\Img", GetFileName(CharBtnImg, True), CryptoKey, True)
					Crypto.Encryption(CharRolloverImg, BuildFolderPath & "\Img", GetFileName(CharRolloverImg, True), CryptoKey, True)
					' Intro and decide images also need CS_OptCheck2 off, on top of the PlayMode
					' and CS_OptCheck1 conditions above.
					If .CS_OptCheck2 = False Then
						'紹介画像と決定画像のコピー
						Crypto.Encryption(IntroImg, BuildFolderPath & "\Img", GetFileName(IntroImg, True), CryptoKey, True)
						Crypto.Encryption(DecidImg, BuildFolderPath & "\Img", GetFileName(DecidImg, True), CryptoKey, True)
					End If
					' The character voice is nested here, so it also needs activation, PlayMode 0
					' and CS_OptCheck1 off, besides VC_OptCheck.
					If .VC_OptCheck = True Then
						Crypto.Encryption(CharVoice, BuildFolderPath & "\Voice", GetFileName(CharVoice, True), CryptoKey, True)
					End If
				End If
			End If
			
			'メイン画像のコピー
			Crypto.Encryption(.MainImg(i), BuildFolderPath & "\Img", GetFileName(.MainImg(i), True), CryptoKey, True)
			
			'BGMのコピー
			Crypto.Encryption(.PlayBGM(i), BuildFolderPath & "\BGM", GetFileName(.PlayBGM(i), True), CryptoKey, True)
			
			'ライフ画像１のコピー
			Crypto.Encryption(.P_LifeImg1(i), BuildFolderPath & "\Img", GetFileName(.P_LifeImg1(i), True), CryptoKey, True)
			
			'プレイヤーライフ画像のコピー
			If .LifeOpt = 1 And .P_OptCheck(i) = True Then
				' P_LifeCount picks how many extra images to pass. For example, a count of 4
				' passes images 2, 3 and 4 and fills the two unused slots with "Nothing". A count
				' outside 2 to 6 copies no extra life images.
				Select Case .P_LifeCount(i)
					Case 2
						' The literal string "Nothing" fills unused slots, and the helper forwards
						' it to Crypto.Encryption like any other path.
						P_LifeImgFileCopy(.P_LifeImg2(i), "Nothing", "Nothing", "Nothing", "Nothing", BuildFolderPath)
					Case 3
						P_LifeImgFileCopy(.P_LifeImg2(i), .P_LifeImg3(i), "Nothing", "Nothing", "Nothing", BuildFolderPath)
					Case 4
						P_LifeImgFileCopy(.P_LifeImg2(i), .P_LifeImg3(i), .P_LifeImg4(i), "Nothing", "Nothing", BuildFolderPath)
					Case 5
						P_LifeImgFileCopy(.P_LifeImg2(i), .P_LifeImg3(i), .P_LifeImg4(i), .P_LifeImg5(i), "Nothing", BuildFolderPath)
					Case 6
						P_LifeImgFileCopy(.P_LifeImg2(i), .P_LifeImg3(i), .P_LifeImg4(i), .P_LifeImg5(i), .P_LifeImg6(i), BuildFolderPath)
				End Select
			End If
			
			
			'COMライフ画像１データのコピー
			Crypto.Encryption(.C_LifeImg1(i), BuildFolderPath & "\Img", GetFileName(.C_LifeImg1(i), True), CryptoKey, True)
			
			'COMライフ画像のコピー
			If .LifeOpt = 1 And .C_OptCheck(i) = True Then
				' Same selection as the player life images, driven by the COM-side count and
				' option check.
				Select Case .C_LifeCount(i)
					Case 2
						C_LifeImgFileCopy(.C_LifeImg2(i), "Nothing", "Nothing", "Nothing", "Nothing", BuildFolderPath)
					Case 3
						C_LifeImgFileCopy(.C_LifeImg2(i), .C_LifeImg3(i), "Nothing", "Nothing", "Nothing", BuildFolderPath)
					Case 4
						C_LifeImgFileCopy(.C_LifeImg2(i), .C_LifeImg3(i), .C_LifeImg4(i), "Nothing", "Nothing", BuildFolderPath)
					Case 5
						C_LifeImgFileCopy(.C_LifeImg2(i), .C_LifeImg3(i), .C_LifeImg4(i), .C_LifeImg5(i), "Nothing", BuildFolderPath)
					Case 6
						C_LifeImgFileCopy(.C_LifeImg2(i), .C_LifeImg3(i), .C_LifeImg4(i), .C_LifeImg5(i), .C_LifeImg6(i), BuildFolderPath)
				End Select
			End If
			
			'プレイヤーが勝った時のグラフィックのコピー
			Crypto.Encryption(.PW_Img(i), BuildFolderPath & "\Img", GetFileName(.PW_Img(i), True), CryptoKey, True)
			
			'COMが勝った時のグラフィックのコピー
			Crypto.Encryption(.CW_Img(i), BuildFolderPath & "\Img", GetFileName(.CW_Img(i), True), CryptoKey, True)
			
			'引き分けの場合
			If .JankenMode(i) = 0 Then
				' The draw image is copied only for JankenMode 0. Modes 1 and 2 take the turn and
				' time-over branches below instead.
				Crypto.Encryption(.DrawImg(i), BuildFolderPath & "\Img", GetFileName(.DrawImg(i), True), CryptoKey, True)
			End If
			
			'ONLY TURNS or ONLY TIMEの場合
			If .JankenMode(i) = 1 Then
				'振り向いている時のCOMフェイス画像のコピー
				Crypto.Encryption(.C_LeftFaceImg(i), BuildFolderPath & "\Img", GetFileName(.C_LeftFaceImg(i), True), CryptoKey, True)
				Crypto.Encryption(.C_RightFaceImg(i), BuildFolderPath & "\Img", GetFileName(.C_RightFaceImg(i), True), CryptoKey, True)
				Crypto.Encryption(.C_CenterFaceImg(i), BuildFolderPath & "\Img", GetFileName(.C_CenterFaceImg(i), True), CryptoKey, True)
				
				'振り向いている時のプレイヤー立ち絵画像のコピー
				Crypto.Encryption(.P_LeftFaceImg(i), BuildFolderPath & "\Img", GetFileName(.P_LeftFaceImg(i), True), CryptoKey, True)
				Crypto.Encryption(.P_RightFaceImg(i), BuildFolderPath & "\Img", GetFileName(.P_RightFaceImg(i), True), CryptoKey, True)
				
				'振り向き時のグラフィックのコピー
				Crypto.Encryption(.TurnsLeftImg(i), BuildFolderPath & "\Img", GetFileName(.TurnsLeftImg(i), True), CryptoKey, True)
				Crypto.Encryption(.TurnsRightImg(i), BuildFolderPath & "\Img", GetFileName(.TurnsRightImg(i), True), CryptoKey, True)
				
				'振り向き時のメッセージのコピー
				If .VC_OptCheck = True Then
					' Turn voices need VC_OptCheck in addition to JankenMode 1.
					Crypto.Encryption(.TurnsVoice1(i), BuildFolderPath & "\Voice", GetFileName(.TurnsVoice1(i), True), CryptoKey, True)
					Crypto.Encryption(.TurnsVoice2(i), BuildFolderPath & "\Voice", GetFileName(.TurnsVoice2(i), True), CryptoKey, True)
				End If
				
			' JankenMode 2 copies only the time-over voice, and only when voices are on. Any other
			' mode value adds nothing in this If chain.
			ElseIf .JankenMode(i) = 2 Then
				'ONLY TIMEの時間切れ音声のコピー
				If .VC_OptCheck = True Then
					Crypto.Encryption(.TimeOverVoice(i), BuildFolderPath & "\Voice", GetFileName(.TimeOverVoice(i), True), CryptoKey, True)
				End If
			End If
			
			'COMフェイス表示タイプが「常に自分の手を表示」以外なら
			If .MC_OptCheck1 = False Then
				
				'COMフェイスのコピー
				Crypto.Encryption(.COMFaceImg(i), BuildFolderPath & "\Img", GetFileName(.COMFaceImg(i), True), CryptoKey, True)
				
				'プレイヤー勝利時のCOMフェイスのコピー
				Crypto.Encryption(.PW_COMFaceImg(i), BuildFolderPath & "\Img", GetFileName(.PW_COMFaceImg(i), True), CryptoKey, True)
				
				'COM勝利時のCOMフェイスのコピー
				Crypto.Encryption(.CW_COMFaceImg(i), BuildFolderPath & "\Img", GetFileName(.CW_COMFaceImg(i), True), CryptoKey, True)
				
				'引き分けならば
				If .JankenMode(i) = 0 Then
					
					'引き分け時のCOMフェイスのコピー
					Crypto.Encryption(.Draw_COMFaceImg(i), BuildFolderPath & "\Img", GetFileName(.Draw_COMFaceImg(i), True), CryptoKey, True)
					
				End If
				
				'MOREオプションがオンならば
				If .MoreOptCheck(i) = True Then
					
					'MOREイベントのCOMフェイスのコピー
					Crypto.Encryption(.MoreEventCOMFaceImg(i), BuildFolderPath & "\Img", GetFileName(.MoreEventCOMFaceImg(i), True), CryptoKey, True)
					
					'MOREイベントのYES.NO用のCOMフェイスのコピー
					Crypto.Encryption(.MoreYesCOMFaceImg(i), BuildFolderPath & "\Img", GetFileName(.MoreYesCOMFaceImg(i), True), CryptoKey, True)
					' The MORE-event COM face variants need both MC_OptCheck1 off and
					' MoreOptCheck(i) on.
					Crypto.Encryption(.MoreNoCOMFaceImg(i), BuildFolderPath & "\Img", GetFileName(.MoreNoCOMFaceImg(i), True), CryptoKey, True)
					
				End If
			End If
			
			'MOREオプションがオンならば
			If .MoreOptCheck(i) = True Then
				
				'MOREイベント画像のコピー
				Crypto.Encryption(.MoreEventImg(i), BuildFolderPath & "\Img", GetFileName(.MoreEventImg(i), True), CryptoKey, True)
				
				'MOREイベントYES・NO用の画像のコピー
				Crypto.Encryption(.MoreYesImg(i), BuildFolderPath & "\Img", GetFileName(.MoreYesImg(i), True), CryptoKey, True)
				Crypto.Encryption(.MoreNoImg(i), BuildFolderPath & "\Img", GetFileName(.MoreNoImg(i), True), CryptoKey, True)
				
				
				
				' MORE voices need VC_OptCheck. The MORE images and MORE BGM around this block
				' depend only on MoreOptCheck(i).
				If .VC_OptCheck = True Then
					
					'MOREイベントの音声のコピー
					Encryptions(.MoreEventVoice(i), BuildFolderPath & "\Voice")
					
					'MOREイベントYES・NO用の音声のコピー
					Crypto.Encryption(.MoreYesVoice(i), BuildFolderPath & "\Voice", GetFileName(.MoreYesVoice(i), True), CryptoKey, True)
					Crypto.Encryption(.MoreNoVoice(i), BuildFolderPath & "\Voice", GetFileName(.MoreNoVoice(i), True), CryptoKey, True)
					
				End If
				
				'MOREイベントBGMのコピー
				Crypto.Encryption(.MoreBGM(i), BuildFolderPath & "\BGM", GetFileName(.MoreBGM(i), True), CryptoKey, True)
				
			End If
			
			'音声ファイルのコピー
			If .VC_OptCheck = True Then
				
				'キャラが対戦中に喋る音声のコピー
				Crypto.Encryption(.StartingVoice(i), BuildFolderPath & "\Voice", GetFileName(.StartingVoice(i), True), CryptoKey, True)
				
				'じゃんけんの掛け声
				Encryptions(.JankenVoice1(i), BuildFolderPath & "\Voice")
				Crypto.Encryption(.JankenVoice2(i), BuildFolderPath & "\Voice", GetFileName(.JankenVoice2(i), True), CryptoKey, True)
				Crypto.Encryption(.JankenVoice3(i), BuildFolderPath & "\Voice", GetFileName(.JankenVoice3(i), True), CryptoKey, True)
				
				'勝ち負け音声のコピー
				Crypto.Encryption(.PW_Voice(i), BuildFolderPath & "\Voice", GetFileName(.PW_Voice(i), True), CryptoKey, True)
				Crypto.Encryption(.PW_NextVoice(i), BuildFolderPath & "\Voice", GetFileName(.PW_NextVoice(i), True), CryptoKey, True)
				Crypto.Encryption(.CW_Voice(i), BuildFolderPath & "\Voice", GetFileName(.CW_Voice(i), True), CryptoKey, True)
				Crypto.Encryption(.CW_NextVoice(i), BuildFolderPath & "\Voice", GetFileName(.CW_NextVoice(i), True), CryptoKey, True)
				
				'引き分け音声のコピー
				If .JankenMode(i) = 0 Or .JankenMode(i) = 1 Then
					' The draw voice is copied for JankenMode 0 and 1, while the draw image above
					' is copied for mode 0 only.
					Crypto.Encryption(.DrawVoice(i), BuildFolderPath & "\Voice", GetFileName(.DrawVoice(i), True), CryptoKey, True)
				End If
				
			End If
			
			'ゲームオーバー画像
			If .GO_OptCheck = True Then
				' GO_Img comes from a parameter rather than a ps array indexed by i, so every call
				' with GO_OptCheck on copies the same file the caller passes.
				Crypto.Encryption(GO_Img, BuildFolderPath & "\Img", GetFileName(GO_Img, True), CryptoKey, True)
			End If
			
		End With
	End Sub
	
	'ライフ画像コピー
	Private Sub P_LifeImgFileCopy(ByVal P_LifeImg2 As String, ByVal P_LifeImg3 As String, ByVal P_LifeImg4 As String, ByVal P_LifeImg5 As String, ByVal P_LifeImg6 As String, ByVal BuildFolderPath As String)
		
		' BuildFolderPath is ByVal, so adding "\Img" here does not change the caller's path.
		BuildFolderPath = BuildFolderPath & "\Img"
		
		'画像のコピー
		Crypto.Encryption(P_LifeImg2, BuildFolderPath, GetFileName(P_LifeImg2, True), CryptoKey, True)
		' All five slots are forwarded without checks, including the "Nothing" placeholders that
		' CharFileCopy fills in.
		Crypto.Encryption(P_LifeImg3, BuildFolderPath, GetFileName(P_LifeImg3, True), CryptoKey, True)
		Crypto.Encryption(P_LifeImg4, BuildFolderPath, GetFileName(P_LifeImg4, True), CryptoKey, True)
		Crypto.Encryption(P_LifeImg5, BuildFolderPath, GetFileName(P_LifeImg5, True), CryptoKey, True)
		Crypto.Encryption(P_LifeImg6, BuildFolderPath, GetFileName(P_LifeImg6, True), CryptoKey, True)
		
	End Sub
	
	'COMライフ画像コピー
	Private Sub C_LifeImgFileCopy(ByVal C_LifeImg2 As String, ByVal C_LifeImg3 As String, ByVal C_LifeImg4 As String, ByVal C_LifeImg5 As String, ByVal C_LifeImg6 As String, ByVal BuildFolderPath As String)
		
		' Same pattern as P_LifeImgFileCopy: the ByVal path gets "\Img" once and all five slots
		' are forwarded.
		BuildFolderPath = BuildFolderPath & "\Img"
		
		'画像のコピー
		Crypto.Encryption(C_LifeImg2, BuildFolderPath, GetFileName(C_LifeImg2, True), CryptoKey, True)
		Crypto.Encryption(C_LifeImg3, BuildFolderPath, GetFileName(C_LifeImg3, True), CryptoKey, True)
		Crypto.Encryption(C_LifeImg4, BuildFolderPath, GetFileName(C_LifeImg4, True), CryptoKey, True)
		Crypto.Encryption(C_LifeImg5, BuildFolderPath, GetFileName(C_LifeImg5, True), CryptoKey, True)
		Crypto.Encryption(C_LifeImg6, BuildFolderPath, GetFileName(C_LifeImg6, True), CryptoKey, True)
		
	End Sub
	
	'イベントファイルをコピーする関数
	Private Sub EventFileCopy(ByVal i As Short, ByVal BuildFolderPath As String)
		
		'オープニングがONならばコピー
		If ps.Opening(i) = True Then
			' Opening is a Boolean switch, while Event1 to Event10 count as off only when equal to
			' -1; any other value enables the event.
			ScriptFileCopy(i, ps.OpeningScript(i), BuildFolderPath)
		End If
		
		'イベント１がONならばコピー
		If ps.Event1(i) <> -1 Then
			ScriptFileCopy(i, ps.EventScript1(i), BuildFolderPath)
		End If
		
		'イベント２がONならばコピー
		If ps.Event2(i) <> -1 Then
			ScriptFileCopy(i, ps.EventScript2(i), BuildFolderPath)
		End If
		
		'イベント３がONならばコピー
		If ps.Event3(i) <> -1 Then
			ScriptFileCopy(i, ps.EventScript3(i), BuildFolderPath)
		End If
		
		'イベント４がONならばコピー
		If ps.Event4(i) <> -1 Then
			ScriptFileCopy(i, ps.EventScript4(i), BuildFolderPath)
		End If
		
		'イベント５がONならばコピー
		If ps.Event5(i) <> -1 Then
			ScriptFileCopy(i, ps.EventScript5(i), BuildFolderPath)
		End If
		
		'サブエンディング
		If ps.MoreOptCheck(i) = True And ps.SubEnding(i) = True Then
			' The sub-ending script is copied only when both the MORE option and SubEnding are on
			' for this character.
			ScriptFileCopy(i, ps.SubEndingScript(i), BuildFolderPath)
		End If
		
		'エンディングをコピー
		ScriptFileCopy(i, ps.EndingScript(i), BuildFolderPath)
		
		'イベント６がONならばコピー
		If ps.Event6(i) <> -1 Then
			' The ending script is copied unconditionally between events 5 and 6. Events 6 to 10
			' follow with the same -1 test, and the game-over script is always copied last.
			ScriptFileCopy(i, ps.EventScript6(i), BuildFolderPath)
		End If
		
		'イベント７がONならばコピー
		If ps.Event7(i) <> -1 Then
			ScriptFileCopy(i, ps.EventScript7(i), BuildFolderPath)
		End If
		
		'イベント８がONならばコピー
		If ps.Event8(i) <> -1 Then
			ScriptFileCopy(i, ps.EventScript8(i), BuildFolderPath)
		End If
		
		'イベント９がONならばコピー
		If ps.Event9(i) <> -1 Then
			ScriptFileCopy(i, ps.EventScript9(i), BuildFolderPath)
		End If
		
		'イベント１０がONならばコピー
		If ps.Event10(i) <> -1 Then
			ScriptFileCopy(i, ps.EventScript10(i), BuildFolderPath)
		End If
		
		'ゲームオーバーをコピー
		ScriptFileCopy(i, ps.GameOverScript(i), BuildFolderPath)
		
	End Sub
	
	'スクリプトファイルのコピー
	Private Sub ScriptFileCopy(ByVal i As Short, ByVal ScriptLine As String, ByVal BuildFolderPath As String)
		' The script is one string of records, each ended by "$$" and shaped as command, then
		' "//", then an argument. Each command decides whether and where its argument's file is
		' copied.
		Dim TempCmd As String
		Dim CmdPos As Integer
		Dim VarPos As Integer
		Dim Command As String
		Dim FileName As String
		Dim VoiceCommand As String
		
		Dim FinFlag As Boolean = False
		
		' Worked example: "【BGM再生】//a.mp3$$【音声再生】//v.wav$$" copies a.mp3 to BGM in the first pass
		' and v.wav to Voice in the second if voices are on. The string is then empty, so IndexOf
		' returns -1 and the loop ends.
		Do Until FinFlag = True
			'区切り文字を取得する
			CmdPos = ScriptLine.IndexOf("$$")
			
			'区切り文字があるならば
			If CmdPos > -1 Then
				
				'１行を取得する
				TempCmd = ScriptLine.Remove(CmdPos)
				
				'コマンドのあるはずの文字の場所を取得する
				VarPos = TempCmd.IndexOf("//")
				
				'コマンドがあるならば
				If VarPos > -1 Then
					
					'コマンド文字を取得する
					Command = TempCmd.Remove(VarPos)
					
					'ファイル名を取得する
					FileName = TempCmd.Substring(VarPos + 2)
					
					' Commands are matched exactly. A line with an unknown command, or with no
					' "//", copies nothing but is still consumed below.
					If Command = "【グラフィック表示】" Then
						Crypto.Encryption(FileName, BuildFolderPath & "\Img", GetFileName(FileName, True), CryptoKey, True)
						
						
					ElseIf Command = "【COMフェイス表示】" Then
						
						'COMフェイスをコピー
						If ps.MC_OptCheck1 = False Then
							' Like CharFileCopy, the COM face file is skipped when MC_OptCheck1 is
							' on.
							Crypto.Encryption(FileName, BuildFolderPath & "\Img", GetFileName(FileName, True), CryptoKey, True)
						End If
						
					ElseIf Command = "【BGM再生】" Then
						Crypto.Encryption(FileName, BuildFolderPath & "\BGM", GetFileName(FileName, True), CryptoKey, True)
						
					ElseIf Command = "【音声再生】" Then
						If ps.VC_OptCheck = True Then
							Crypto.Encryption(FileName, BuildFolderPath & "\Voice", GetFileName(FileName, True), CryptoKey, True)
						End If
						
					ElseIf Command = "【立ち絵表示】" Then
						' The argument is cut at its last comma, so "p.png,1" gives "p.png". The
						' argument must contain a comma, because LastIndexOf returns -1 otherwise
						' and Remove(-1) throws ArgumentOutOfRangeException.
						VarPos = FileName.LastIndexOf(",")
						FileName = FileName.Remove(VarPos)
						Crypto.Encryption(FileName, BuildFolderPath & "\Img", GetFileName(FileName, True), CryptoKey, True)
						
						
					ElseIf Command = "【標準グラフィック】" Or Command = "【プレイヤー勝ちグラフィック】" Or Command = "【プレイヤー負けグラフィック】" Then
						' The argument is taken as five prefix characters, the image path,
						' ">,<フェイス:", the face path and one closing character. For prefix +
						' "A.png>,<フェイス:F.png" + closer, the image is A.png and the face is F.png.
						VoiceCommand = FileName.Substring(5)
						VoiceCommand = VoiceCommand.Remove(VoiceCommand.Length - 1)
						VarPos = VoiceCommand.IndexOf(">,<フェイス:")
						'画像ファイルをコピー
						Crypto.Encryption(VoiceCommand.Remove(VarPos), BuildFolderPath & "\Img", GetFileName(VoiceCommand.Remove(VarPos), True), CryptoKey, True)
						
						'フェイス画像ファイルをコピー
						If ps.MC_OptCheck1 = False Then
							' VarPos + 8 skips the whole eight-character ">,<フェイス:" marker,
							' leaving only the face path.
							Crypto.Encryption(VoiceCommand.Substring(VarPos + 8), BuildFolderPath & "\Img", GetFileName(VoiceCommand.Substring(VarPos + 8), True), CryptoKey, True)
						End If
						
					ElseIf Command = "【引き分けグラフィック】" Then
						' Draw graphics are used only in JankenMode 0, matching the draw image
						' rule in CharFileCopy.
						If ps.JankenMode(i) = 0 Then
							VoiceCommand = FileName.Substring(5)
							VoiceCommand = VoiceCommand.Remove(VoiceCommand.Length - 1)
							VarPos = VoiceCommand.IndexOf(">,<フェイス:")
							'画像ファイルをコピー
							Crypto.Encryption(VoiceCommand.Remove(VarPos), BuildFolderPath & "\Img", GetFileName(VoiceCommand.Remove(VarPos), True), CryptoKey, True)
							
							'フェイス画像ファイルをコピー
							If ps.MC_OptCheck1 = False Then
								Crypto.Encryption(VoiceCommand.Substring(VarPos + 8), BuildFolderPath & "\Img", GetFileName(VoiceCommand.Substring(VarPos + 8), True), CryptoKey, True)
							End If
						End If
						
						
					ElseIf Command = "【プレイヤー勝ちメッセージ】" Or Command = "【プレイヤー負けメッセージ】" Then
						If ps.VC_OptCheck = True Then
							' The first character is dropped, and the voice path follows the first
							' quote-colon pair. For example, "Hi":V.wav becomes Hi":V.wav, where
							' IndexOf gives 2, so Substring(4) yields V.wav.
							VoiceCommand = FileName.Substring(1)
							VarPos = VoiceCommand.IndexOf(""":")
							Crypto.Encryption(VoiceCommand.Substring(VarPos + 2), BuildFolderPath & "\Voice", GetFileName(VoiceCommand.Substring(VarPos + 2), True), CryptoKey, True)
						End If
						
					ElseIf Command = "【引き分けメッセージ】" AndAlso (ps.JankenMode(i) = 0 Or ps.JankenMode(i) = 1) Then
						' The JankenMode test sits in the ElseIf itself, so a draw message in mode
						' 2 matches no branch and copies nothing.
						If ps.VC_OptCheck = True Then
							VoiceCommand = FileName.Substring(1)
							VarPos = VoiceCommand.IndexOf(""":")
							Crypto.Encryption(VoiceCommand.Substring(VarPos + 2), BuildFolderPath & "\Voice", GetFileName(VoiceCommand.Substring(VarPos + 2), True), CryptoKey, True)
						End If
					End If
				End If
				
				'取得した行を削除
				ScriptLine = ScriptLine.Substring(CmdPos + 2)
			ElseIf CmdPos = -1 Then
				' Text after the last "$$" is never parsed, so a final record without its
				' terminator is ignored.
				FinFlag = True
			End If
		Loop 
	End Sub
#End Region
End Class
