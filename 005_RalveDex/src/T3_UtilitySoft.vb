' Holds shared module-level state and database, grid and geometry helpers for a logistics
' calculation program that stores its data in one Access database. ファイル確認 has to run first: it
' finds the single Tera計算Data folder on drives A to F and sets Dat保存Path, MyDB and the related
' paths. Every OleDb and ADOX helper below builds its connection string from MyDB. The grid
' helpers run a SELECT into a DataTable, bind it to a DataGridView, and then set alignment and
' number formats from the values in the first row. Other helpers run statements singly or inside
' one transaction, and test for or drop tables and saved queries by exact name or by the prefix
' before a '*'. A set of degree-based trigonometry functions works out triangle sides and angles.
Imports System.Data.OleDb
Imports System.Text
''' <summary>
''' Every field is Public at module level, so any form can read or overwrite it. A value set by one
''' caller stays in place for every later caller until something assigns it again.
''' </summary>
Public Module T3_UtilitySoft
    Public DatPath As String
    ''' <summary>
    ''' Set only by ファイル確認, to the last drive checked that has the data folder, and then used as the
    ''' root for SoftDataPath, MyDB and MyExcel.
    ''' </summary>
    Public Dat保存Path As String
    Public SoftDataPath As String
    ''' <summary>
    ''' Full path of the .accdb file. Every connection string in this module concatenates it, so
    ''' ファイル確認 must have set it before any database helper runs.
    ''' </summary>
    Public MyDB As String
    Public MyTable As String
    Public MyDgv As DataGridView
    Public MyDgv1 As DataGridView
    Public MyDgv2 As DataGridView
    Public 出荷開始時間 As String
    Public 出荷終了時間 As String
    Public 出荷作業時間 As String
    Public MyExcel As String
    Public MyExcel1 As String
    Public MySheet As String
    Public MyE1_Sheet1 As String
    Public MyE1_Sheet2 As String
    Public MySheet1 As String
    Public MySheet2 As String
    Public T200_Chk As Integer
    Public 出荷データ_Chk As Integer
    Public T230_ケースバラ全集計_Chk As Integer
    ''' <summary>
    ''' Totals per analysis day and per shipping unit (case or piece). Because they are Double,
    ''' large sums do not overflow as Integer would, and each keeps its last stored value until
    ''' reassigned.
    ''' </summary>
    Public 分析日全出荷先数 As Double
    Public 分析日全行数 As Double
    Public 分析日全バラ数 As Double
    Public 分析日全ケース換算数 As Double
    Public 分析日全PL換算数 As Double
    Public 分析日全容積換算数 As Double
    Public ケース単位出荷出荷先数計 As Double
    Public ケース単位出荷アイテム数計 As Double
    Public ケース単位出荷行数計 As Double
    Public ケース単位出荷バラ換算数計 As Double
    Public ケース単位出荷ケース数計 As Double
    Public ケース単位出荷PL換算数計 As Double
    Public ケース単位出荷容積換算数計 As Double
    Public バラ単位出荷出荷先数計 As Double
    Public バラ単位出荷アイテム数計 As Double
    Public バラ単位出荷行数計 As Double
    Public バラ単位出荷バラ数計 As Double
    Public バラ単位出荷ケース換算数計 As Double
    Public バラ単位出荷PL換算数計 As Double
    Public バラ単位出荷容積換算数計 As Double
    Public 出荷量Dgv表示_Chk As Integer
    Public R As Double
    Public R0_x As Double
    Public R0_y As Double
    Public 前方隣接線x1 As Integer
    Public 前方隣接線x2 As Integer
    Public 前方隣接線y1 As Integer
    Public 前方隣接線y As Integer
    ''' <summary>
    ''' Each lettered point here, and pin, keeps five values: an x and y coordinate, a radius, an
    ''' angle in degrees and a radian value. These are the same kinds of value that the trigonometry
    ''' functions below return.
    ''' </summary>
    Public Pa_x1 As Double
    Public Pa_y1 As Double
    Public Pa_r As Double
    Public Pa_angl As Double
    Public Pa_rad As Double
    Public Pb_x1 As Double
    Public Pb_y1 As Double
    Public Pb_r As Double
    Public Pb_angl As Double
    Public Pb_rad As Double
    Public Pc_x1 As Double
    Public Pc_y1 As Double
    Public Pc_r As Double
    Public Pc_angl As Double
    Public Pc_rad As Double
    Public Pd_x1 As Double
    Public Pd_y1 As Double
    Public Pd_r As Double
    Public Pd_angl As Double
    Public Pd_rad As Double
    Public Pe_x1 As Double
    Public Pe_y1 As Double
    Public Pe_r As Double
    Public Pe_angl As Double
    Public Pe_rad As Double
    Public Pf_x1 As Double
    Public Pf_y1 As Double
    Public Pf_r As Double
    Public Pf_angl As Double
    Public Pf_rad As Double
    Public Pg_x1 As Double
    Public Pg_y1 As Double
    Public Pg_r As Double
    Public Pg_angl As Double
    Public Pg_rad As Double
    Public Ph_x1 As Double
    Public Ph_y1 As Double
    Public Ph_r As Double
    Public Ph_angl As Double
    Public Ph_rad As Double
    Public pin_x1 As Double
    Public pin_y1 As Double
    Public pin_r As Double
    Public pin_angl As Double
    Public pin_rad As Double
    Public TR0 As Double
    Public TR0_x As Double
    Public TR0_y As Double
    Public TR1 As Double
    Public TR1_x As Double
    Public TR1_y As Double
    Public TR2 As Double
    Public TR2_x As Double
    Public TR2_y As Double
    ''' <summary>
    ''' The T-prefixed points Tpa to Tph repeat the same five-value layout.
    ''' </summary>
    Public Tpa_x1 As Double
    Public Tpa_y1 As Double
    Public Tpa_r As Double
    Public Tpa_angl As Double
    Public Tpa_rad As Double
    Public Tpb_x1 As Double
    Public Tpb_y1 As Double
    Public Tpb_r As Double
    Public Tpb_angl As Double
    Public Tpb_rad As Double
    Public Tpc_x1 As Double
    Public Tpc_y1 As Double
    Public Tpc_r As Double
    Public Tpc_angl As Double
    Public Tpc_rad As Double
    Public Tpd_x1 As Double
    Public Tpd_y1 As Double
    Public Tpd_r As Double
    Public Tpd_angl As Double
    Public Tpd_rad As Double
    Public Tpe_x1 As Double
    Public Tpe_y1 As Double
    Public Tpe_r As Double
    Public Tpe_angl As Double
    Public Tpe_rad As Double
    Public Tpf_x1 As Double
    Public Tpf_y1 As Double
    Public Tpf_r As Double
    Public Tpf_angl As Double
    Public Tpf_rad As Double
    Public Tpg_x1 As Double
    Public Tpg_y1 As Double
    Public Tpg_r As Double
    Public Tpg_angl As Double
    Public Tpg_rad As Double
    Public Tph_x1 As Double
    Public Tph_y1 As Double
    Public Tph_r As Double
    Public Tph_angl As Double
    Public Tph_rad As Double
    Public 左車のPb_X As Double
    Public 左車のPb_Y As Double
    Public 右車のPa_X As Double
    Public 右車のPa_Y As Double
    ''' <summary>
    ''' One group for each 15-degree step from 15 to 90. Each group holds Pa and Pb X/Y values, a Pc
    ''' X and a Pe Y, and the left and right C values follow in the next block.
    ''' </summary>
    Public 度15のPa_X As Double
    Public 度15のPa_Y As Double
    Public 度15のPb_X As Double
    Public 度15のPb_Y As Double
    Public 度15のPc_X As Double
    Public 度15のPe_Y As Double
    Public 度30のPa_X As Double
    Public 度30のPa_Y As Double
    Public 度30のPb_X As Double
    Public 度30のPb_Y As Double
    Public 度30のPc_X As Double
    Public 度30のPe_Y As Double
    Public 度45のPa_X As Double
    Public 度45のPa_Y As Double
    Public 度45のPb_X As Double
    Public 度45のPb_Y As Double
    Public 度45のPc_X As Double
    Public 度45のPe_Y As Double
    Public 度60のPa_X As Double
    Public 度60のPa_Y As Double
    Public 度60のPb_X As Double
    Public 度60のPb_Y As Double
    Public 度60のPc_X As Double
    Public 度60のPe_Y As Double
    Public 度75のPa_X As Double
    Public 度75のPa_Y As Double
    Public 度75のPb_X As Double
    Public 度75のPb_Y As Double
    Public 度75のPc_X As Double
    Public 度75のPe_Y As Double
    Public 度90のPa_X As Double
    Public 度90のPa_Y As Double
    Public 度90のPb_X As Double
    Public 度90のPb_Y As Double
    Public 度90のPc_X As Double
    Public 度90のPe_Y As Double
    Public 度15の左車C As Double
    Public 度15の右車C As Double
    Public 度30の左車C As Double
    Public 度30の右車C As Double
    Public 度45の左車C As Double
    Public 度45の右車C As Double
    Public 度60の左車C As Double
    Public 度60の右車C As Double
    Public 度75の左車C As Double
    Public 度75の右車C As Double
    Public 度90の左車C As Double
    Public 度90の右車C As Double
    Public 前方C As Double
    Public Iro As Integer
    Public ケースセルcheck As Boolean
    Public 重量制限MAXケース数 As Integer
    Public 重量制限段数 As Integer
    Public 重量制限積載数 As Integer
    Public 重量制限端数積載数 As Integer
    Public 重量制限端数時段数 As Integer
    Public 寸法制限段数 As Integer
    Public 寸法制限積載数 As Integer
    Public 試算平面数 As Integer
    Public 試算段数 As Integer
    Public 試算積載数 As Integer
    Public MAX平面数 As Integer
    Public MyTable1 As String
    Public Dgv As DataGridView
    Public MySQL1 As String
    Public コンテナ型式 As String
    Public 出荷コンテナ充填率 As Double
    Public 出荷コンテナ数計 As Double
    Public 出荷コンテナ容積計 As Double
    Public コンテナ平面積 As Double
    Public 空出荷コンテナ仮置面積計 As Double
    Public 脱ボール充填率 As Double
    Public 段ボール数計 As Double
    Public ピーク出荷時間帯 As String
    Public ピーク時間帯の出荷日 As String
    Public ピーク時間帯の物量 As String
    Public ピーク時間帯の出荷日全物量 As String
    Public ピーク時間帯物量比 As Double
    Public 表示単位 As String
    ''' <summary>
    ''' Shared loop counters. The grid routines below write For i or For j without declaring their
    ''' own variable, so they read and overwrite these. A caller that loops on the module-level i or
    ''' j must not call them inside that loop.
    ''' </summary>
    Public i As Integer
    Public j As Integer
    Public n As Integer
    Public 全出荷日数 As Double
    Public 全出荷出荷先数 As Double
    Public 全出荷アイテム数 As Double
    Public 全出荷行数 As Double
    Public 全出荷バラ数 As Double
    Public 全出荷ケース換算数 As Double
    Public 全出荷PL換算数 As Double
    Public 全出荷容積換算数 As Double
    Public 全出荷重量換算数 As Double
    Public アイテム増分比率 As Double
    Public 全在庫アイテム数 As Double
    Public 出荷無しアイテム数 As Double
    Public 設定者 As String
    Public DB名 As String
    Public エクセル名 As String
    Public エクセルシート名 As String
    Public テーブル名 As String
    Public ランク設定対象 As String
    Public ケース単位出荷対象 As String
    Public バラ単位出荷対象 As String
    Public 分析日 As String
    Public ランクA1 As Integer
    Public ランクA2 As Integer
    Public ランクB As Integer
    Public ランクC As Integer
    Public ランクD As Integer
    Public SK As String
    Public CRK As String
    Public BRK As String
    Public CRK記号 As String
    Public BRK記号 As String
    Public EIQ曲線指定日 As String
    Public ABC分析指定日 As String
    Public ABC_ARunk As String
    Public ABC_BRunk As String
    Public ABC_CRunk As String
    Public 全DATA日数 As Double
    Public 全DATA出荷先数 As Double
    Public 全DATAアイテム数 As Double
    Public 全DATA行数 As Double
    Public 全DATAバラ数 As Double
    Public 全DATAケース換算数 As Double
    Public 全DATAPL換算数 As Double
    Public 全DATA容積換算数 As Double
    Public 出荷区分 As String
    Public 物量比 As Double
    Public 出荷物量 As Double
    Public トラック車種 As String
    Public トラック積載率 As Double
    Public トラック内容積 As Double
    Public トラック内面積 As Double
    Public トラック着床時間 As Double
    Public 輸送機器名 As String
    Public 輸送機器積載率 As Double
    Public トラック日当り台数 As Double
    ''' <summary>
    ''' Evaluated once when the module is first initialized, so a later change of the working
    ''' directory does not update it.
    ''' </summary>
    Public MyPath As String = System.Environment.CurrentDirectory
    Public 登録済Chk As Boolean = False
    Public 使用条件了承Chk As Boolean = False
    Public 登録者名 As String = ""
    Public 使用期限 As String = "2026/12/31"
    ''' <summary>
    ''' Captured as text once at module initialization, in the current culture's date format, and it
    ''' does not advance while the program runs.
    ''' </summary>
    Public Now年月日 As String = Date.Now.ToString
    Public 会社 As String = "見本工房"
    Public 著作権 As String = " 山田太郎"
    ''' <summary>
    ''' Built once from 会社 and 使用期限 when the module initializes. Assigning either of them later
    ''' leaves this string unchanged.
    ''' </summary>
    Public 会社及び有効期限 As String = 会社 & "  有効期限 " & 使用期限
    Public 試用版有効期限 As String = "2026/12/31"
    Public 有料版有効期限 As String = ""
    Public 試用版使用可否 As Boolean = False '会社内においてのみ試用は可能
    Public 有料版使用可否 As Boolean = False
    Public HName As String = ""
    Public 問合番号元 As String = ""
    Public 問合番号 As String = ""
    Public 暗証番号 As String = ""
    Public 正解暗証番号 As String = ""
    Public 解読番号 As String = ""
    Public 暗証番号Chk As Boolean = False
    Public 有効期限Chk As Integer = 0
    Public メモ1 As String = "登録済みです。メ―ニュー画面を選択してください" & vbCrLf & vbCrLf & "以後、登録手続きは必要ありません"
    Public メモ2 As String = "未登録です。登録手続きをしてください" & vbCrLf & "1.ユーザー問合せ番号を著作権所有者メール送信" & vbCrLf & "2.著作権所有者より暗証番号メール受信" & vbCrLf & "3.暗証番号を画面入力し登録"
    Public MySQL As String = ""
    Public 出荷日 As String = ""
    Public MyData As String = ""
    Public ボタン_Chk As Integer = 0
    Public 分析日全アイテム数 As Double = 0
    ''' <summary>
    ''' The inbound figures are Single, unlike most quantities here, which are Double. Arithmetic
    ''' that mixes the two widens the result to Double.
    ''' </summary>
    Public PL入荷アイテム数 As Single = 0
    Public PL入荷数 As Single = 0
    Public PL入荷容積 As Single = 0
    Public ケース入荷アイテム数 As Single = 0
    Public ケース入荷数 As Single = 0
    Public ケース入荷容積 As Single = 0
    ''' <summary>
    ''' Default pallet sizes that stay in use until a caller overwrites them. PL積付幅 and PL積付奥行
    ''' (1150) are larger than PL幅 and PL奥行 (1100), so the load footprint can exceed the pallet
    ''' deck.
    ''' </summary>
    Public PL幅 As Single = 1100
    Public PL奥行 As Single = 1100
    Public PL全高 As Single = 1350
    Public PL高 As Single = 150
    Public PL積付幅 As Single = 1150
    Public PL積付奥行 As Single = 1150
    Public PL積付高 As Single = 1200
    Public PL平均積付ケース数 As Single = 0
    Public 平均ケース出荷分容積 As Single = 0
    Public 平均ケース幅 As Single = 0
    Public 平均ケース奥行 As Single = 0
    Public 平均ケース高 As Single = 0
    Public 平均ケース入数 As Single = 0
    Public 資材副資材面積比 As Single = 0
    Public 資材副資材面積 As Single = 0
    Public 資材副資材PL数 As Single = 0
    Public 棚幅 As Double = 0
    Public 棚奥行 As Double = 0
    Public 棚高 As Double = 0
    Public 棚段数 As Double = 0
    Public 棚段当り間口数 As Double = 0
    Public 棚_間口容積充填率 As Double = 0
    Public 棚計算結果_面積倍率 As Double = 0
    Public 棚当り面積 As Double = 0
    Public 棚当りPic通路面積 As Double = 0
    Public 棚当り補充通路面積 As Double = 0
    Public 棚当り計算平面積 As Double = 0
    Public 間口有効幅 As Double = 0
    Public 間口有効奥行 As Double = 0
    Public 間口有効高 As Double = 0
    Public 間口有効容積 As Double = 0
    Public 間口容積充填率 As Double = 0
    Public 間口計算容積 As Double = 0
    Public 棚当り計算容積 As Double = 0
    Public 面積倍率 As Double = 0
    Public 別棟無_母屋物流スペース As Double = 0
    Public 別棟無_母屋物流スペースA As Double = 0
    Public 別棟物流スペース As Double = 0
    Public 別棟物流スペースA As Double = 0
    Public 別棟有_母屋物流スペース As Double = 0
    Public 別棟有_母屋物流スペースA As Double = 0
    Public 別棟無_メイン通路面積 As Double = 0
    Public 別棟有_メイン通路面積 As Double = 0
    Public 別棟無_母屋物流スペース合計 As Double = 0
    Public 別棟有_母屋物流スペース合計 As Double = 0
    Public PL自動倉庫スペース面積A差分 As Double = 0
    Public スペースA差分 As Double = 0
    Public 階数 As Double = 0
    Public 母屋縦横対比W As Double = 0
    Public 母屋縦横対比d As Double = 0
    Public 計算基礎面積 As Double = 0
    Public 外壁面デット面積計 As Double = 0
    Public 柱面積計 As Double = 0
    Public 防火壁面積計 As Double = 0
    Public 非常階段面積計 As Double = 0
    Public EV_面積計 As Double = 0
    ''' <summary>
    ''' Typed Object but initialized with the Integer 0, so any comparison or arithmetic on it goes
    ''' through late binding. 敷地面積条件初期Chk below works the same way.
    ''' </summary>
    Public 建屋計算条件初期Chk As Object = 0
    Public 母屋横寸法 As Double = 0
    Public 母屋縦寸法 As Double = 0
    Public 母屋投影面積 As Double = 0
    Public 庇投影加算面積 As Double = 0
    Public 母屋投影面積計 As Double = 0
    Public 庇投影面積換算 As Double = 0
    Public 別棟縦寸法 As Double = 0
    Public 別棟横寸法 As Double = 0
    Public 別棟高さ As Double = 0
    Public 別棟建屋床面積 As Double = 0
    Public 別棟仮想階数 As Double = 0
    Public 別棟仮想床面積 As Double = 0
    Public 別棟投影床面積 As Double = 0
    Public 容積率用仮想床面積 As Double = 0
    Public 母屋組込バース面積 As Double = 0
    Public 別棟区分 As String = ""
    Public 別棟区分2 As String = ""
    Public 庇種類 As String = ""
    Public 庇面数 As Double = 0
    Public バース組込A幅 As Double = 0
    Public バース組込A奥行 As Double = 0
    Public バース組込A面積 As Double = 0
    Public バース組込B幅 As Double = 0
    Public バース組込B奥行 As Double = 0
    Public バース組込B面積 As Double = 0
    Public バース組込AB面積計 As Double = 0
    Public 母屋高さ As Double = 0
    Public 母屋延べ面積 As Double = 0
    Public 庇A面積 As Double = 0
    Public 庇A幅 As Double = 0
    Public 庇A奥行 As Double = 0
    Public 庇B面積 As Double = 0
    Public 庇B幅 As Double = 0
    Public 庇B奥行 As Double = 0
    Public 母屋と庇投影面積計 As Double = 0
    Public 別棟面積 As Double = 0
    Public 別棟投影面積 As Double = 0
    Public 建屋合計面積 As Double = 0
    Public 建屋合計投影面積 As Double = 0
    Public 延べ床面積 As Double = 0
    Public 建屋仕様設定_再計算Bt_Chk As Integer = 0
    Public 敷地面積条件初期Chk As Object = 0
    Public 建蔽率 As Double = 0
    Public 容積率 As Double = 0
    Public 敷地横寸法 As Double = 0
    Public 敷地縦寸法 As Double = 0
    Public 敷地面積 As Double = 0
    Public y1 As Double = 4
    Public y2 As Double = 1
    Public y3 As Double = 0.5
    Public y4 As Double = 0.5
    Public X1 As Double = 4
    Public X2 As Double = 1
    Public x3 As Double = 0.5
    Public x4 As Double = 0.5
    Public w1 As Double = 0
    Public d1 As Double = 7
    Public d1c As Double = 7
    Public w2 As Double = 0
    Public d2 As Double = 7
    Public d2c As Double = 7
    Public 敷地計算Bt_Chk As Integer = 0
    Public 計算開始_Chk2 As Integer = 0
    Public チェック As Integer = 0
    Public Dgv表示_チェック As Integer = 0
    Public tix_チェック As Integer = 0
    Public Chk_L As Integer = 0
    Public ProgStop As Integer = 1
    Public Rb許可_Chk As Integer = 0
    Public 倍率 As Double = 0
    Public 必要旋回幅 As Double = 0
    Public 中心座標X As Double = 0
    Public 中心座標Y As Double = 0
    Public 車両ピッチ As Double = 0
    Public 直進 As Double = 0
    Public 車種選択 As String = ""
    Public 車種選択No As Integer = 0
    Public L As Double = 0
    Public B1 As Double = 0
    Public L1 As Double = 0
    Public L2 As Double = 0
    Public L3 As Double = 0
    Public Tf As Double = 0
    Public Pe1 As Double = 0
    Public Tr As Double = 0
    Public Pg1 As Double = 0
    Public R1 As Double = 0
    Public Pin As Double = 0
    Public 直進Y As Double = 0
    Public 車種 As String = ""
    Public TL As Double = 0
    Public TB1 As Double = 0
    Public TL1 As Double = 0
    Public TL2 As Double = 0
    Public TL3 As Double = 0
    Public TTr As Double = 0
    Public TPg1 As Double = 0
    Public コンテナ数計算結果chk As Integer = 0
    Public PL積付計算実行チエック As Integer = 0
    Public PL情報読込 As Integer = 0
    Public PL選択済 As Integer = 0
    Public ケース情報読込 As Integer = 0
    Public ケース計算済 As Integer = 0
    Public PLID As Double = 0
    Public パレット名称 As String = ""
    Public PL自重 As Double = 0
    Public 有効幅 As Double = 0
    Public 有効奥行 As Double = 0
    Public 有効高 As Double = 0
    Public 許容荷重 As Double = 0
    Public PL格納方法 As String = "４混載"
    Public 選択行 As Integer = 0
    Public ケースID As Long = 0
    Public ケースコード As String = ""
    Public 在庫ケース数 As Double = 0
    Public ケース幅 As Double = 0
    Public ケース長 As Double = 0
    Public ケース高 As Double = 0
    Public ケース重量 As Double = 0
    Public 計算可否 As String = ""
    Public パターン As String = ""
    Public 平面数 As Double = 0
    Public 段数 As Double = 0
    Public 最上段端数 As Double = 0
    Public PL積載数 As Double = 0
    Public 荷姿全高 As Double = 0
    Public 総荷重 As Double = 0
    Public 備考 As String = ""
    Public PL換算数 As Double = 0
    Public 単載 As Double = 0
    ''' <summary>
    ''' The mixed-load factors are 1/2, 1/3 rounded to 0.33 and 1/4, matching the numbers in their
    ''' names. 単載 starts at 0, not 1.
    ''' </summary>
    Public 混載2 As Double = 0.5
    Public 混載3 As Double = 0.33
    Public 混載4 As Double = 0.25
    Public ケース比重 As Double = 0
    Public 荷充填率 As Double = 0
    Public 平均充填率 As Double = 0
    Public 全行数 As Double = 0
    Public 全在庫数 As Double = 0
    Public 在庫０行数 As Double = 0
    Public 単載計 As Double = 0
    Public 単載行数 As Double = 0
    Public 単載在庫数 As Double = 0
    Public 混載2計 As Double = 0
    Public 混載2行数 As Double = 0
    Public 混載2在庫数 As Double = 0
    Public 混載3計 As Double = 0
    Public 混載3行数 As Double = 0
    Public 混載3在庫数 As Double = 0
    Public 混載4計 As Double = 0
    Public 混載4行数 As Double = 0
    Public 混載4在庫数 As Double = 0
    Public 必要PL数 As Double = 0
    Public 計算可能行数 As Double = 0
    Public 計算可能在庫数 As Double = 0
    Public PL化可能行数 As Double = 0
    Public PL化可能在庫数 As Double = 0
    Public 計算不可行数 As Double = 0
    Public 計算不可在庫数 As Double = 0
    Public 積付不可行数 As Double = 0
    Public 積付不可在庫数 As Double = 0
    Public 保管に必要なPL数 As Double = 0
    Public CS_Mei As String = ""
    Public A面横個数 As Double = 0
    Public A面横寸 As Double = 0
    Public A面縦個数 As Double = 0
    Public A面縦寸 As Double = 0
    Public B面横個数 As Double = 0
    Public B面縦個数 As Double = 0
    Public B面横寸 As Double = 0
    Public B面縦寸 As Double = 0
    Public C面横個数 As Double = 0
    Public C面縦個数 As Double = 0
    Public C面横寸 As Double = 0
    Public C面縦寸 As Double = 0
    Public D面横個数 As Double = 0
    Public D面縦個数 As Double = 0
    Public D面横寸 As Double = 0
    Public D面縦寸 As Double = 0
    Public CIパターン As String = ""
    Public CI平面数 As Integer = 0
    Public CI90パターン As String = ""
    Public CI90平面数 As Integer = 0
    Public P1パターン As String = ""
    Public P1平面数 As Integer = 0
    Public P2パターン As String = ""
    Public P2平面数 As Integer = 0
    Public P3パターン As String = ""
    Public P3平面数 As Integer = 0
    Public chk1 As Integer = 0
    Public データ読込_Chk As Integer = 0
    Public 指定出荷日 As String = ""
    Public 出荷日数 As String = ""
    Public データ有無chk1 As Integer = 0
    Public 出荷単位 As String = ""
    Public EIQ_T As String = ""
    Public EQ_T As String = ""
    Public IQ_T As String = ""
    Public 出荷データの区分_ケース容積 As Double = 0
    Public 出荷データの区分_出荷コンテナ容積 As Double = 0
    Public 全てケース_ケース容積 As Double = 0
    Public ケース出荷分ケース容積 As Double = 0
    Public バラ出荷分コンテナ数 As Double = 0
    Public バラ出荷分段ボール容積 As Double = 0
    Public ケーストラック着床時間 As Double = 0
    Public ケーストラック台数 As Double = 0
    Public ケースピーク台数 As Double = 0
    Public バラ出荷コンテナ数 As Double = 0
    Public バラ出荷段ボール容積 As Double = 0
    Public トラックバラ出荷コンテナ積載数 As Double = 0
    Public バラトラック着床時間 As Double = 0
    Public バラトラック台数 As Double = 0
    Public バラピーク台数 As Double = 0
    Public 出荷スペース面積倍率 As Double = 0

    ''' <summary>
    ''' Checks drives A to F in order for a Tera計算Data folder. Each hit overwrites Dat保存Path and
    ''' increments DiCount, so the path kept is the last drive found, but it is used only when
    ''' exactly one folder exists.
    ''' </summary>
    Public Sub ファイル確認()
        Dim DiCount As Integer = 0
        If System.IO.Directory.Exists("A:\Tera計算Data") = True Then
            Dat保存Path = "A:\Tera計算Data"
            DiCount += 1
        End If
        If System.IO.Directory.Exists("B:\Tera計算Data") = True Then
            Dat保存Path = "B:\Tera計算Data"
            DiCount += 1
        End If
        If System.IO.Directory.Exists("C:\Tera計算Data") = True Then
            Dat保存Path = "C:\Tera計算Data"
            DiCount += 1
        End If
        If System.IO.Directory.Exists("D:\Tera計算Data") = True Then
            Dat保存Path = "D:\Tera計算Data"
            DiCount += 1
        End If
        If System.IO.Directory.Exists("E:\Tera計算Data") = True Then
            Dat保存Path = "E:\Tera計算Data"
            DiCount += 1
        End If
        If System.IO.Directory.Exists("F:\Tera計算Data") = True Then
            Dat保存Path = "F:\Tera計算Data"
            DiCount += 1
        End If
        ' No folder and more than one folder both end the whole process through
        ' Environment.Exit(0) right after the message, so the derived paths below are never
        ' assigned in either case.
        If DiCount = 0 Then
            MsgBox("dataディレクトリが存在しません,[Tera計算Data]を任意のドライブに複写")
            Environment.Exit(0)
        End If
        If DiCount >= 2 Then
            MsgBox("dataディレクトリが複数存在します")
            Environment.Exit(0)
        End If
        ' Every other path hangs off the one folder. With only D: present, MyDB becomes
        ' D:\Tera計算Data\Tera計算.accdb and MyExcel becomes D:\Tera計算Data\出荷データ.xlsx.
        SoftDataPath = Dat保存Path & "\SoftData"
        MyDB = Dat保存Path & "\Tera計算.accdb"
        MyTable = "T000_出荷データ"
        MyExcel = Dat保存Path & "\出荷データ.xlsx"
        MySheet = "Sheet1"
    End Sub

#Region "三角関数計算式一式"
    ''' <summary>
    ''' Degrees are turned into radians by multiplying by π/180 (0.01745…). The result is the
    ''' adjacent side, hypotenuse × cos, so 60° and 10 give 5.
    ''' </summary>
    Public Function X座標計算1(ByVal 角度 As Double, ByVal 斜辺 As Double) As Double
        If 角度 < 0 Or 角度 > 180 Or 斜辺 <= 0 Then
        End If
        Return (斜辺) * (Math.Cos(0.017453292519943295 * (角度)))
    End Function
    ''' <summary>
    ''' Adjacent side from an angle and the opposite side, computed as opposite / tan, so 45° and 3
    ''' give 3. At 0° tan is 0, and the Double division yields infinity instead of raising an
    ''' exception.
    ''' </summary>
    Public Function X座標計算2(ByVal 角度 As Double, ByVal 対辺 As Double) As Double
        X座標計算2 = (対辺) / Math.Tan(0.017453292519943295 * (角度))
        Return X座標計算2
    End Function
    ''' <summary>
    ''' Adjacent side by Pythagoras, √(h² − o²), so 5 and 3 give 4. When the opposite side is longer
    ''' than the hypotenuse, the root of the negative difference is NaN, not an error.
    ''' </summary>
    Public Function X座標計算3(ByVal 斜辺 As Double, ByVal 対辺 As Double) As Double
        Return Math.Sqrt((斜辺) ^ 2 - (対辺) ^ 2)
    End Function
    ''' <summary>
    ''' For example, 30° and a hypotenuse of 10 give an opposite side of 5.
    ''' </summary>
    Public Function Y座標計算1(ByVal 角度 As Double, ByVal 斜辺 As Double) As Double   '他辺から対辺を計算する｛sin｝　
        Return (斜辺) * (Math.Sin(0.017453292519943295 * (角度)))
    End Function
    ''' <summary>
    ''' Opposite side as adjacent × tan, so 45° and 4 give 4. An angle outside 0–180 or an adjacent
    ''' side of zero or less reaches the Stop statement, which breaks into the debugger before the
    ''' value is computed.
    ''' </summary>
    Public Function Y座標計算2(ByVal 角度 As Double, ByVal 燐辺 As Double) As Double
        If 角度 < 0 Or 角度 > 180 Or 燐辺 <= 0 Then
            Stop
        End If
        Return (燐辺) * (Math.Tan(0.017453292519943295 * (角度)))
    End Function
    ''' <summary>
    ''' Opposite side from the hypotenuse and the adjacent side, √(h² − a²), so 10 and 6 give 8. A
    ''' zero in either argument reaches Stop, and a negative difference yields NaN.
    ''' </summary>
    Public Function Y座標計算3(ByVal 斜辺 As Double, ByVal 燐辺 As Double) As Double
        If 斜辺 = 0 Or 燐辺 = 0 Then
            Stop
        End If
        Return Math.Sqrt((斜辺) ^ 2 - (燐辺) ^ 2)
    End Function
    ''' <summary>
    ''' Hypotenuse from the adjacent side, a / cos, so 60° and 5 give 10. At 90° the cosine is only
    ''' near zero in floating point, so the result is a very large number instead of infinity.
    ''' </summary>
    Public Function R座標計算1(ByVal 角度 As Double, ByVal 燐辺 As Double) As Double
        Return (燐辺) / (Math.Cos(0.017453292519943295 * (角度)))  '左車輪XY座標計算 
    End Function
    ''' <summary>
    ''' Hypotenuse from the opposite side, o / sin, so 30° and 5 give 10. At 0° the sine is 0, and
    ''' the Double division gives infinity.
    ''' </summary>
    Public Function R座標計算2(ByVal 角度 As Double, ByVal 対辺 As Double) As Double
        Return (対辺) / (Math.Sin(0.017453292519943295 * (角度)))  '左車輪XY座標計算
    End Function
    ''' <summary>
    ''' Hypotenuse from the two legs, √(a² + o²), so 3 and 4 give 5. The sum is symmetric, so
    ''' swapping the arguments does not change the result.
    ''' </summary>
    Public Function R座標計算3(ByVal 対辺 As Double, ByVal 燐辺 As Double) As Double
        Return Math.Sqrt((燐辺) ^ 2 + (対辺) ^ 2)  '左車輪XY座標計算
    End Function
    ''' <summary>
    ''' Angle in radians whose sine is o / h, so a hypotenuse of 2 and an opposite side of 1 give
    ''' π/6 ≈ 0.5236. A hypotenuse of zero or less, or a negative opposite side, reaches Stop. A
    ''' ratio above 1 makes Math.Asin return NaN.
    ''' </summary>
    Public Function ラジアン計算1(ByVal 斜辺 As Double, ByVal 対辺 As Double) As Double
        If 斜辺 <= 0 Or 対辺 < 0 Then
            Stop
        End If
        Return Math.Asin((対辺) / (斜辺))  'ラジアン角度計算sin　(sin)
    End Function
    ''' <summary>
    ''' Angle in radians whose cosine is a / h, so 2 and 1 give π/3 ≈ 1.0472. There is no range
    ''' check: a ratio above 1, or h = 0, ends in NaN from Math.Acos.
    ''' </summary>
    Public Function ラジアン計算2(ByVal 斜辺 As Double, ByVal 燐辺 As Double) As Double
        Return Math.Acos((燐辺) / (斜辺))  'ラジアン角度計算cos　(cos)
    End Function
    ''' <summary>
    ''' Angle in radians whose tangent is o / a, and only between −π/2 and π/2, so 1 and 1 give π/4.
    ''' Atan sees only the ratio, so (1, 1) and (−1, −1) give the same angle. An adjacent side of 0
    ''' with a positive opposite side gives π/2 through division to infinity.
    ''' </summary>
    Public Function ラジアン計算3(ByVal 対辺 As Double, ByVal 燐辺 As Double) As Double
        Return Math.Atan((対辺) / (燐辺))  'ラジアン角度計算tan　(tan)
    End Function
    ''' <summary>
    ''' Degrees to radians: 180 gives π and 90 gives about 1.5708. It is the inverse of 角度計算.
    ''' </summary>
    Public Function ラジアン計算4(ByVal angle As Double) As Double  'ラジアン角度計算変換　(ラジアン角)
        Return angle / 180.0 * Math.PI
    End Function
    ''' <summary>
    ''' Radians to degrees, multiplying by 180/π (57.2957…), so π/2 gives 90.
    ''' </summary>
    Public Function 角度計算(ByVal Radian As Double) As Double  'ラジアンから角度に変換
        Dim Y As Double = 57.29577951308232 * Radian
        Return Y
    End Function

#End Region
    'サブルーチンここから
#Region "SQLコマンドを実行する関数名｛0｝ "
    ''' <summary>
    ''' Runs the SELECT in MySQL against MyDB and binds the table, named by Mytable inside a new
    ''' DataSet, to the grid. The connection is never opened here, because the adapter's Fill opens
    ''' it and closes it again. A query error is shown in a message box, and the grid keeps its
    ''' previous data source because the bind line is skipped.
    ''' </summary>
    Public Sub DGV高速表示(ByVal Dgv名 As DataGridView, ByVal MySQL As String, ByVal Mytable As String) '高速なデータグリットビューを与える
        Dim myConn As New OleDbConnection          '接続を実行する変数を定義
        Dim DataSet As New DataSet("TABLEDATA")
        myConn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";Persist Security Info=False"   '接続を実行する
        Dim MySQLコマンド As String = MySQL
        Dim Adapter As OleDbDataAdapter = New OleDbDataAdapter(MySQLコマンド, myConn)    'OleDbDataAdapter   オンメモリーキャッシュ機能
        With Dgv名
            Try
                Adapter.Fill(DataSet, Mytable)
                .DataSource = DataSet.Tables(Mytable)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End With
        DataSet.Dispose()
        Adapter.Dispose()    '後処理
        myConn.Close()              '後処理
    End Sub

    ''' <summary>
    ''' Formats a grid that has already been filled, but only when RowCount − 1 is 100 or less.
    ''' Larger grids are left exactly as they are.
    ''' </summary>
    Public Sub Dgv整形(ByVal Dgv名 As DataGridView)           'データーグリッドビューの書式を整形する
        With Dgv名
            If .RowCount - 1 <= 100 Then
                .RowHeadersVisible = False
                .AllowUserToAddRows = False         'データグリットビュー最終行の自動追加を停止する
                .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'データグリットビュータイトル中央寄せ
                Dim DgvData As Double
                ' For each column, the value in row 0 chooses the format, so the first row must be
                ' typical of its column. TryParse leaves DgvData at 0 for text, so text, zero or
                ' negative values leave the column left-aligned. Positive values are
                ' right-aligned, and the checks run in order with each later match overwriting the
                ' earlier one. So 0.05 ends as n2, 0.005 as n3 and 12.7 as n0.
                For i = 0 To .ColumnCount - 1          'データーグリッドビューの数値を桁数に応じた近似値に設定する
                    ' Any error while reading row 0 of this column, such as a grid with no rows,
                    ' jumps to NextCol so that only this column is skipped. On Error GoTo -1 then
                    ' clears the error so that the next column can trap again.
                    On Error GoTo NextCol
                    Double.TryParse(.Item(i, 0).Value, DgvData)
                    If DgvData > 0 Then                   '比例尺度（データの値（量）が数値段階化されていて、数値に 1 対 1 対応する固定された基準点となる「原点」が存在するような尺度）
                        .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        If DgvData < 1 Then .Columns(i).DefaultCellStyle.Format = "n1"
                        If DgvData < 0.1 Then .Columns(i).DefaultCellStyle.Format = "n2"
                        If DgvData < 0.01 Then .Columns(i).DefaultCellStyle.Format = "n3"
                        If DgvData < 0.001 Then .Columns(i).DefaultCellStyle.Format = "n4"
                        If DgvData < 0.0001 Then .Columns(i).DefaultCellStyle.Format = "n5"
                        If DgvData < 0.00001 Then .Columns(i).DefaultCellStyle.Format = "n6"
                        If DgvData >= 1 Then .Columns(i).DefaultCellStyle.Format = "n0"
                    Else
                        .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                    End If
NextCol:
                    On Error GoTo -1
                Next i                                     'データーグリッドビューの数値を桁数に応じた近似値に設定する
                ' Every row gets a fixed height of 20 pixels, and the columns are then sized to
                ' their contents.
                For Each DgvRow As DataGridViewRow In .Rows
                    DgvRow.Height = 20
                Next

                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                ' Freezing Columns(0) keeps the first column, not the first row, in place during
                ' horizontal scrolling.
                .Columns(0).Frozen = True   'データグリットビュー先頭行をスクロールから固定する
            End If
        End With

    End Sub
    ''' <summary>
    ''' Binds the SELECT result to the grid and then applies the same first-row-driven formatting as
    ''' Dgv整形, with a few differences. The gate here is ColumnCount − 1 ≤ 100 instead of the row
    ''' count, formats go only down to n4, and rows are auto-sized instead of fixed at 20. There is
    ''' no error handling, so a failing query raises to the caller, and the Using blocks still close
    ''' the connection.
    ''' </summary>
    Public Sub Dgv表示1(ByVal Dgv名 As DataGridView, ByVal MySQL As String, ByVal Mytable As String)  '　'DataAdapter と DataTable を使用する方法（SELECT）
        'データグリットビューにSQLコマンドを実行する
        Dim Table As New DataTable
        Dim builder = New OleDbConnectionStringBuilder
        builder.Provider = "Microsoft.ACE.OLEDB.12.0"
        builder.DataSource = MyDB
        With Dgv名
            Using connection = New OleDbConnection(builder.ConnectionString)
                Using command = New OleDbCommand(MySQL, connection)
                    Dim adapter = New OleDbDataAdapter
                    adapter.SelectCommand = command
                    adapter.Fill(Table)
                    .DataSource = Table
                End Using
            End Using
            Table.Dispose()
            With Dgv名
                If .ColumnCount - 1 <= 100 Then
                    .RowHeadersVisible = False
                    .AllowUserToAddRows = False         'データグリットビュー最終行の自動追加を停止する
                    .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'データグリットビュータイトル中央寄せ
                    Dim DgvData As Double
                    ' Same ladder as in Dgv整形 but ending at n4: 0.0004 gives n4, 0.5 gives n1 and
                    ' 3 gives n0.
                    For i = 0 To .ColumnCount - 1          'データーグリッドビューの数値を桁数に応じた近似値に設定する
                        On Error GoTo NextCol
                        Double.TryParse(.Item(i, 0).Value, DgvData)
                        If DgvData > 0 Then                   '比例尺度（データの値（量）が数値段階化されていて、数値に 1 対 1 対応する固定された基準点となる「原点」が存在するような尺度）
                            .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                            If DgvData < 1 Then .Columns(i).DefaultCellStyle.Format = "n1"
                            If DgvData < 0.1 Then .Columns(i).DefaultCellStyle.Format = "n2"
                            If DgvData < 0.01 Then .Columns(i).DefaultCellStyle.Format = "n3"
                            If DgvData < 0.001 Then .Columns(i).DefaultCellStyle.Format = "n4"
                            If DgvData >= 1 Then .Columns(i).DefaultCellStyle.Format = "n0"
                        Else
                            .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                        End If
NextCol:
                        On Error GoTo -1
                    Next i                                     'データーグリッドビューの数値を桁数に応じた近似値に設定する

                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells    'データーグリッドビュー桁（コラム）を数値にあわせてセル幅調整
                    .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells    'データーグリッドビュー行をデーターにあわせて調整
                End If
            End With
        End With
    End Sub  'DGVに表示させるデータをSQLコマンドから取得する
    ''' <summary>
    ''' Clearing Columns first removes any columns left from an earlier binding, so a query with
    ''' different fields leaves no stale columns behind. The MyDgv and MySQL parameters shadow the
    ''' module fields of the same name, which stay untouched. No number formatting is applied, and a
    ''' failing query raises to the caller.
    ''' </summary>
    Public Sub Dgv表示(ByVal MyDgv As DataGridView, ByVal MySQL As String) 'OleDbDataAdapterを使用してデータベースをマイデータグリットビューに
        MyDgv.Columns.Clear()
        MyDgv.RowHeadersVisible = False
        Dim Table As New DataTable
        Dim Builder As OleDbConnectionStringBuilder = New OleDbConnectionStringBuilder
        Builder.Provider = "Microsoft.ACE.OLEDB.12.0"
        Builder.DataSource = MyDB
        Using connection As OleDbConnection = New OleDbConnection(Builder.ConnectionString)
            Using command As OleDbCommand = New OleDbCommand(MySQL, connection)
                Dim Adapter As OleDbDataAdapter = New OleDbDataAdapter
                Adapter.SelectCommand = command
                Adapter.Fill(Table)
                MyDgv.DataSource = Table
            End Using
        End Using
        Builder = Nothing
        Table.Dispose()
    End Sub       'DGVに表示させるデータをSQLコマンドから取得する
    ''' <summary>
    ''' Every column gets the same style, whatever it holds: thousands separators with no decimals
    ''' (N0) and bottom-right alignment, so text columns are right-aligned too. Each column's
    ''' existing DefaultCellStyle is replaced, not merged, and the columns are then sized to their
    ''' contents.
    ''' </summary>
    Public Sub Dgv_書式(ByVal Dgv名 As DataGridView)           'データーグリッドビューの書式を整形する
        With Dgv名
            .RowHeadersVisible = False         'データグリットビュー行ヘッダー非表示
            .AllowUserToAddRows = False        'データグリットビュー最終行の自動追加を停止

            Dim DgvStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle  'データグリットビュータイトル中央寄せ
            Dim DgvStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle     '千単位、右寄せ
            Dim DgvStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle
            Dim DgvStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle
            Dim DgvStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle

            DgvStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter    'データグリットビュータイトル中央寄せ
            DgvStyle2.Alignment = DataGridViewContentAlignment.BottomRight     '千単位、右寄せ
            DgvStyle2.Format = "N0"                                            '千単位、右寄せ
            DgvStyle3.Alignment = DataGridViewContentAlignment.BottomRight
            DgvStyle3.Format = "P1"
            DgvStyle4.Alignment = DataGridViewContentAlignment.BottomLeft

            Dim DgvColumns As Integer = .ColumnCount - 1
            Dim DgvRows As Integer = .RowCount
            For j = 0 To DgvColumns
                .Columns(j).DefaultCellStyle = DgvStyle2
            Next
            Dgv名.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        End With

    End Sub
#End Region

    ''' <summary>
    ''' Inside the function, the bare name Tableグループ有無 is its own return variable, which starts as
    ''' False. The results are therefore True for names starting with MS or ms, False when a
    ''' matching table is found, and True when none is. The name needs at least two characters, or
    ''' Substring throws. The MyDB parameter shadows the module field, so this overload checks the
    ''' database passed in.
    ''' </summary>
    Public Function Tableグループ有無(ByVal MyDB As String, ByVal Table名 As String) As Boolean
        Dim TableHantei As String = Table名.Substring(0, 2)
        If TableHantei = "MS" Or TableHantei = "ms" Then '頭文字　Msで始まるテーブル（管理テーブル）非表示と削除不可
            Return Not (Tableグループ有無)
        Else
            Dim cat = New ADOX.Catalog 'ADOX.Catalog
            cat.ActiveConnection = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + MyDB + ";" '目的データベース接続
            Dim i As Integer = 0
            Dim DelLen As Integer = Table名.Length     '削除テーブル長さ
            ' A wildcard is recognized only when '*' is among the first two characters. 'T*' cuts
            ' the name to the prefix 'T', and then any catalog entry starting with T matches. A
            ' leading '*' is not treated as a wildcard, and the name is compared literally.
            If TableHantei.Contains("*") Then
                If InStr(Table名, "*") >= 2 Then         '最初の文字（１文字目）を指定サゲたものは削除対象としない
                    DelLen = InStr(Table名, "*") - 1     '抹消対象テーブルを絞る
                    Table名 = Left(Table名, DelLen)
                End If
                ' No Type filter is applied here, unlike in Table有無, so any entry that cat.Tables
                ' reports can produce a match.
                For i = 0 To cat.Tables.Count - 1                                       'catは全部、ここでの若干見たい情報
                    If Left(cat.Tables.Item(i).Name, DelLen) = Table名 Then Return Tableグループ有無
                Next i
            End If
            If Not TableHantei.Contains("*") Then
                For i = 0 To cat.Tables.Count - 1                                       'catは全部、ここでの若干見たい情報
                    If Table名 = cat.Tables.Item(i).Name Then
                        Return Tableグループ有無
                    End If
                Next i
            End If
            Return Not (Tableグループ有無)
        End If
    End Function

#Region "データーログリッドビューを高速表示 参照"

    ''' <summary>
    ''' The connection is created but not opened, because Fill opens it for the query and closes it
    ''' afterward. There is no error handling, so a bad query raises to the caller. Column 0 keeps
    ''' the default alignment and the other columns are right-aligned. The grid-wide "#,0" format
    ''' shows numbers with thousands separators and no decimals, so 12345.6 appears as 12,346.
    ''' </summary>
    Public Sub Dgv表示(ByVal MyTable1 As String, ByVal MySQL1 As String, ByVal dgv As DataGridView) 'OleDbDataAdapter 
        'データグリットビューに書く・き
        '高速にデータグリットビューを表示
        'SQLコマンドを実行
        Dim conn As OleDbConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        Dim Com As OleDbCommand = conn.CreateCommand
        Dim Adapter As OleDbDataAdapter = New OleDbDataAdapter(Com)
        Dim data_table As DataTable = New DataTable()
        Com.CommandText = MySQL1
        Adapter.Fill(data_table)
        dgv.DataSource = data_table
        With dgv
            .RowHeadersVisible = False
            .AllowUserToAddRows = False         'データグリットビュー最終行の自動追加を停止する
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'データグリットビュータイトル中央寄せ
            For j = 1 To .ColumnCount - 1
                .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next
            .DefaultCellStyle.Format = "#,0"
        End With
    End Sub  'データグリッドビュー書式設定
    ''' <summary>
    ''' Leaves the new-row line enabled and freezes row 0, so that row stays at the top while
    ''' scrolling. Rows(0) must exist when this runs, or the indexer throws.
    ''' </summary>
    Public Sub Dgv1書式(ByVal dgv As DataGridView)
        With dgv                         'データグリットビュー書式
            .RowHeadersVisible = False
            .AllowUserToAddRows = True
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            .AllowUserToAddRows = True
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'データグリットビュータイトル中央寄せ
            .Rows(0).Frozen = True   'データグリットビュー先頭行をスクロールから固定する
            For j = 1 To .ColumnCount - 1
                .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next
            .DefaultCellStyle.Format = "#,0"
        End With
    End Sub  'データグリッドビュー書式設定
    ''' <summary>
    ''' Ends with AllowUserToAddRows set to True, so the grid shows the blank new row. Otherwise it
    ''' matches Dgv1書式, including the need for a row 0 before it is frozen.
    ''' </summary>
    Public Sub Dgv書式(ByVal dgv As DataGridView) 'データグリットビューの書式
        With dgv                        'データグリットビュー書式
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            .AllowUserToAddRows = True
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'データグリットビュータイトル中央寄せ
            .Rows(0).Frozen = True   'データグリットビュー先頭行をスクロールから固定する
            For j = 1 To .ColumnCount - 1
                .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next
            .DefaultCellStyle.Format = "#,0"
        End With
    End Sub  'データグリッドビュー書式設定
#End Region

    ''' <summary>
    ''' Runs the statements in list order on one connection inside a single transaction. Either all
    ''' of them commit, or at the first failure the message is shown and every earlier statement in
    ''' the list is rolled back. An empty list commits an empty transaction. The exception is caught
    ''' here, so the caller gets no signal of failure apart from the message box.
    ''' </summary>
    Public Sub Sqlcommands_Add(ByVal sqlCommands As List(Of String))
        Dim conn As OleDbConnection
        conn = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        Dim command As OleDbCommand = New OleDbCommand()
        command.Connection = conn
        ' Open sits outside the Try, so a missing or locked database file raises to the caller
        ' without the message box.
        conn.Open()
        command.Transaction = conn.BeginTransaction()
        Try
            For i As Long = 0 To sqlCommands.Count - 1
                command.CommandText = sqlCommands.Item(i)
                command.ExecuteNonQuery()
            Next
            command.Transaction.Commit()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            command.Transaction.Rollback()
        Finally
            conn.Close()
        End Try
    End Sub

#Region "SQLを実行 参照"
    ''' <summary>
    ''' Executes one statement with ExecuteScalar and discards the returned value. There is no
    ''' transaction and no Catch, so an error propagates to the caller after Finally closes the
    ''' connection. Open is outside the Try, so a failure to open also propagates.
    ''' </summary>
    Public Sub SQL実行(ByVal MySql As String) 'OleDbDataAdapter 応用
        Dim Myconnect As OleDbConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        Dim Mycommand As OleDbCommand = New OleDbCommand() With {.CommandText = MySql, .CommandType = CommandType.Text, .Connection = Myconnect}
        Myconnect.Open()
        Try
            Dim MyRef As Object = Mycommand.ExecuteScalar
        Finally
            Myconnect.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the text through a data adapter into a local table that goes out of scope when the
    ''' method returns, so only the statement's effects on the database remain. Any failure during
    ''' the fill is replaced by a new Exception with a fixed message and no inner exception, so the
    ''' provider's own message does not reach the caller. A failure in Open, which is outside the
    ''' Try, propagates unchanged.
    ''' </summary>
    Public Sub SQL実行1(ByVal MySql As String) 'OleDbDataAdapter 応用
        Dim Table As New DataTable()
        Dim SqlCmd As New StringBuilder
        SqlCmd.AppendLine(MySql)
        Dim OleDbCmd As New OleDbCommand
        Dim OleDbDatas As New OleDbDataAdapter
        Dim VellerelDB As New OleDbConnection
        VellerelDB.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";"
        VellerelDB.Open()
        Try
            OleDbCmd.Connection = VellerelDB
            OleDbCmd.CommandText = SqlCmd.ToString
            OleDbDatas.SelectCommand = OleDbCmd
            OleDbDatas.Fill(Table)
        Catch ex As Exception
            Throw New Exception("例外が発生しました。")
        Finally
            OleDbCmd.Dispose()
            OleDbDatas.Dispose()
            VellerelDB.Close()
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Runs the three listed strings through the same one-transaction pattern as Sqlcommands_Add.
    ''' They all commit together, or the first failure shows a message box and rolls back any
    ''' statement already run.
    ''' </summary>
    Public Sub UPDATE_INSERT_DELETEでデータベースを操作()
        Dim sqlCommands As New List(Of String)()
        sqlCommands.Add("｛ここへ１文目のSQLを入力する｝")
        sqlCommands.Add("｛ここへ２文目のSQLを入力する｝")
        sqlCommands.Add("｛ここへ３文目のSQLを入力する｝")
        Dim conn As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        Dim command As New OleDbCommand() With {
              .Connection = conn
          }
        conn.Open()
        command.Transaction = conn.BeginTransaction()
        Try
            For i As Long = 0 To sqlCommands.Count - 1
                command.CommandText = sqlCommands(i)
                command.ExecuteNonQuery()
            Next
            command.Transaction.Commit()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            command.Transaction.Rollback()
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Drops every saved query of MyDB whose name matches exactly, or by the prefix before a '*', each with its own DROP VIEW
    ''' outside any transaction. A failure part-way leaves the earlier drops done.
    ''' </summary>
    Public Sub DEL_Query(ByVal Query名 As String) 'ADOX.CatalogでViewクエリーを削除する
        Dim cn As ADODB.Connection = New ADODB.Connection
        cn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";"
        cn.Open()
        Dim cat = New ADOX.Catalog 'ADOX.Catalog
        cat.ActiveConnection = cn
        Dim Db1 As ADOX.Catalog = cat
        ' Matched names fill slots 1 to 50, and slot 0 stays unused. A 51st matching query raises
        ' IndexOutOfRangeException while the names are still being collected, before anything is
        ' dropped.
        Dim ActiveViews(50) As String
        Dim cnt As Integer = 0
        Dim cnt1 As Integer = 0
        Dim DelLen As Integer = Query名.Length     '削除テーブル長さ
        ' The prefix form needs '*' at position 2 or later, so 'Q*' matches every query whose name
        ' starts with Q. With a leading '*', the whole string is matched as an exact name.
        Dim 前方一致 As Boolean = InStr(Query名, "*") >= 2
        If 前方一致 Then         '最初の文字（１文字目）を指定サゲたものは削除対象としない
            DelLen = InStr(Query名, "*") - 1     '抹消対象テーブルを絞る
            Query名 = Left(Query名, DelLen)
        End If
        For Each myView As ADOX.View In Db1.Views
            ' Without a '*' only the view with exactly that name is selected: "Q1" does not select
            ' "Q10" or "Q1_work".
            If (前方一致 AndAlso Left(myView.Name, DelLen) = Query名) OrElse myView.Name = Query名 Then   'オブジェクトにテーブル　＊＊を含む場合は削除対象とする
                cnt += 1
                ActiveViews(cnt) = myView.Name       'Viewオブジェクト（セーブクエリの）をコレクションに入れる
            End If
        Next
        ' All names are collected before any view is dropped, so the Views collection is not
        ' altered during the For Each above.
        Try
            For cnt1 = 1 To cnt                      '配列内のビューを削除
                cn.Execute("DROP VIEW [" & ActiveViews(cnt1) & "]")
            Next cnt1                                   '配列内のビューを削除
        Finally
            Db1 = Nothing
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the catalog table of MyDB with the given name, or every one that starts with the part
    ''' before a '*' at position 2 or later. Nothing is confirmed first, and tables already deleted
    ''' stay deleted if a later delete fails.
    ''' </summary>
    Public Sub DEL_table(ByVal Table名 As String) 'DROPは削除対象テーブルをADOX.Catalogコレクションに含まれているのか、より存在していればコレクション内に含まれている
        Dim cat = New ADOX.Catalog
        ' Same 50-slot limit as DEL_Query: slots 1 to 50 hold matches. A 51st match raises
        ' IndexOutOfRangeException before any table is deleted, and Finally still closes the
        ' catalog connection.
        Dim ActiveTables(50) As String
        ' A name shorter than two characters makes Substring throw before any check runs.
        Dim TableHantei As String = Table名.Substring(0, 2)
        If TableHantei = "MS" Or TableHantei = "ms" Then '頭文字　Msで始まるテーブル（管理テーブル）非表示と削除不可
            MsgBox("システムテーブルは削除不可")
            Exit Sub
        End If
        Dim cnt As Integer = 0    '削除対象TABLE数　又は　着眼数
        Dim cnt1 As Integer = 0   'abLE番号
        Dim DelLen As Integer = Table名.Length     '削除テーブル長さ
        Dim 前方一致 As Boolean = InStr(Table名, "*") >= 2
        If 前方一致 Then         '最初の文字（１文字目）を指定サゲたものは削除対象としない
            DelLen = InStr(Table名, "*") - 1     '抹消対象テーブルを絞る
            Table名 = Left(Table名, DelLen)
        End If

        cat.ActiveConnection = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + MyDB + ";" '目的データベース接続
        Try
        For cnt1 = 0 To cat.Tables.Count - 1       '該当するテーブルを数える
            ' Without a '*' only the exact name matches, so "T1" does not delete "T10" or "T1_work".
            If (前方一致 AndAlso Left(cat.Tables.Item(cnt1).Name, DelLen) = Table名) OrElse cat.Tables.Item(cnt1).Name = Table名 Then
                cnt += 1
                ActiveTables(cnt) = cat.Tables.Item(cnt1).Name '削除対象テーブルを集める
            End If
        Next cnt1
        ' Exit Sub here still runs the Finally block, so the catalog connection is closed even
        ' when nothing matched.
        If cnt = 0 Then Exit Sub
        ' Deleting from the separate array, after all names have been gathered, keeps cat.Tables
        ' from changing while its indexes are being walked.
        For cnt1 = 1 To cnt
            cat.Tables.Delete(ActiveTables(cnt1)) '削除対象テーブルを削除
        Next cnt1
        Finally
            cat.ActiveConnection.Close()
        End Try
        cat = Nothing           'ADOX.Catalogオブジェクトは使用すると消費メモリ大きくメモリ不足に陥る仕様
    End Sub

    ''' <summary>
    ''' Declared without As, so it returns an Object holding a Boolean. tbl is typed Object, so Type
    ''' and Name are resolved by late binding. Only entries whose Type is "TABLE" count, so a view
    ''' or system table with the requested name gives False.
    ''' </summary>
    Public Function Table有無(ByVal TableName As String)
        Dim Catalog As New ADOX.Catalog
        Catalog.ActiveConnection = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + MyDB + ";" '目的データベース接続
        Table有無 = False
        For Each tbl As Object In Catalog.Tables
            If tbl.Type = "TABLE" Then
                If tbl.Name = TableName Then
                    Table有無 = True
                    Exit For
                End If
            End If
        Next tbl
        Catalog = Nothing

    End Function                                    '目的のテーブルの存否を判定


    ''' <summary>
    ''' Same logic and result rule as the two-argument overload, but always against the module's
    ''' MyDB. It returns False when a match is found, and True when none is found or when the name
    ''' starts with MS or ms.
    ''' </summary>
    Public Function Tableグループ有無(ByVal Table名 As String) As Boolean
        Dim TableHantei As String = Table名.Substring(0, 2)
        If TableHantei = "MS" Or TableHantei = "ms" Then '頭文字　Msで始まるテーブル（管理テーブル）非表示と削除不可
            Return Not (Tableグループ有無)
        Else
            Dim cat = New ADOX.Catalog 'ADOX.Catalog
            cat.ActiveConnection = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + MyDB + ";" '目的データベース接続
            Dim i As Integer = 0
            Dim DelLen As Integer = Table名.Length     '削除テーブル長さ
            If TableHantei.Contains("*") Then
                If InStr(Table名, "*") >= 2 Then         '最初の文字（１文字目）を指定サゲたものは削除対象としない
                    DelLen = InStr(Table名, "*") - 1     '抹消対象テーブルを絞る
                    Table名 = Left(Table名, DelLen)
                End If
                For i = 0 To cat.Tables.Count - 1                                       'catは全部、ここでの若干見たい情報
                    If Left(cat.Tables.Item(i).Name, DelLen) = Table名 Then Return Tableグループ有無
                Next i
            End If
            If Not TableHantei.Contains("*") Then
                For i = 0 To cat.Tables.Count - 1                                       'catは全部、ここでの若干見たい情報
                    If Table名 = cat.Tables.Item(i).Name Then
                        Return Tableグループ有無
                    End If
                Next i
            End If
            Return Not (Tableグループ有無)
        End If
    End Function

#Region "出荷量計算 参照"


#End Region

#Region "EIQ参考 (002) と Rennevik (004) が使う共通変数"
    Public ケース出荷保管設備Pac As String
    Public ケース出荷出荷設備Pac As String
    Public バラ出荷保管設備Pac As String
    Public バラ出荷出荷設備Pac As String

    Public 全データ延べ発送先数 As Double
    Public 全データ延べアイテム数 As Double
    Public 全データ行数 As Double
    Public 全データバラ数 As Double
    Public 全データケース換算 As Double
    Public 全データPL換算 As Double
    Public 全データ容積換算 As Double
    Public 全データ重量換算 As Double
    Public 全データ発送先数 As Double
    Public 全データアイテム数 As Double

    '一度だけ実行するためのチェック
    Public EIQデータ作成Chk As Integer
    ''' <summary>
    ''' These flags start at 0 when the module initializes, and nothing in this module resets them.
    ''' A step guarded by one stays marked until some caller writes 0 back.
    ''' </summary>
    Public Tera計算_EIQ曲線図Chk As Integer
    Public Tera計算_EIQ散布図Chk As Integer
    Public Tera計算_EIQ表Chk As Integer
    Public Tera計算_EiQマトリクスChk As Integer
    Public 全データ集計Chk As Integer
    Public 出荷単位別集計Chk As Integer
    Public 各区分集計chk As Integer
    Public ABC分析Chk As Integer
    Public Chk2 As Integer
    Public Chk3 As Integer
    ''' <summary>
    ''' Holds a reference to a shared Chart control, and is Nothing until a caller assigns one.
    ''' </summary>
    Public ChartName As System.Windows.Forms.DataVisualization.Charting.Chart

    Public TpChk1 As Integer
    Public ケース出荷ランクキー As String
    Public バラ出荷ランクキー As String
    Public 全出荷ランクキー As String
    Public ランク記号 As String

    '出荷データチェック用 (メニューK1 と同じ値)
    Public 出荷先数C As Double = 1585 - 1067
    ''' <summary>
    ''' The check values are computed once at module initialization from constant expressions; for
    ''' example, 行数C starts as 66600. バラ数C is a single constant.
    ''' </summary>
    Public アイテム数C As Double = 7395 - 2801
    Public 行数C As Double = 249540 - 182940
    Public バラ数C As Double = 386889

    ''' <summary>
    ''' Kills every running MSACCESS process on the machine, not only the ones this program started,
    ''' and does not prompt to save, so unsaved work in any open Access window is lost. Kill can
    ''' raise an exception for a process it is not allowed to end.
    ''' </summary>
    Public Sub Accessのプロセスを強制終了()
        For Each p In Process.GetProcessesByName("MSACCESS")
            p.Kill()
        Next
    End Sub

    ''' <summary>
    ''' CloseMainWindow only asks each Access window to close, as clicking its close box would.
    ''' Access may prompt the user and keep running, and a process with no main window is left open.
    ''' </summary>
    Public Sub Accessを閉じる()
        For Each p In Process.GetProcessesByName("MSACCESS")
            p.CloseMainWindow()
        Next
    End Sub
    ''' <summary>
    ''' タブページを、親のタブコントロールをたどって全て選択し表示する
    ''' </summary>
    Public Sub タブ選択(ByVal Tp As TabPage)
        ' Walks from the page up through all its ancestors until Parent is Nothing, selecting each
        ' TabPage in its parent TabControl. A page nested inside several tab controls therefore
        ' becomes visible in one call, and containers that are not tab controls are passed over.
        Dim c As Control = Tp
        While c IsNot Nothing
            If TypeOf c Is TabPage AndAlso TypeOf c.Parent Is TabControl Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
    End Sub
#End Region

End Module
