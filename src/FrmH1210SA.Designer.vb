<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tab商品 = New System.Windows.Forms.TabControl()
        Me.tabメイン = New System.Windows.Forms.TabPage()
        Me.PnlMulti_0 = New System.Windows.Forms.Panel()
        Me.txt税抜特原価_0 = New NnsTextBox.NnsTextBox()
        Me.txt税込特原価_0 = New NnsTextBox.NnsTextBox()
        Me.txt税抜特売価_0 = New NnsTextBox.NnsTextBox()
        Me.txt税込特売価_0 = New NnsTextBox.NnsTextBox()
        Me.txt税抜原単価3_0 = New NnsTextBox.NnsTextBox()
        Me.txt税抜原単価2_0 = New NnsTextBox.NnsTextBox()
        Me.txt税込原単価3_0 = New NnsTextBox.NnsTextBox()
        Me.txt税込原単価2_0 = New NnsTextBox.NnsTextBox()
        Me.txt税抜売単価3_0 = New NnsTextBox.NnsTextBox()
        Me.txt税抜売単価2_0 = New NnsTextBox.NnsTextBox()
        Me.txt税込売単価3_0 = New NnsTextBox.NnsTextBox()
        Me.txt税込売単価2_0 = New NnsTextBox.NnsTextBox()
        Me.txt仕入単品CD3_0 = New NnsTextBox.NnsTextBox()
        Me.txt仕入単品CD2_0 = New NnsTextBox.NnsTextBox()
        Me.txt仕入先名3_0 = New NnsTextBox.NnsTextBox()
        Me.txt仕入先3_0 = New NnsTextBox.NnsTextBox()
        Me.txt仕入先名2_0 = New NnsTextBox.NnsTextBox()
        Me.txt仕入先2_0 = New NnsTextBox.NnsTextBox()
        Me.lbl特売価格_0 = New System.Windows.Forms.Label()
        Me.txt税抜原単価1_0 = New NnsTextBox.NnsTextBox()
        Me.txt税込原単価1_0 = New NnsTextBox.NnsTextBox()
        Me.txt税抜売単価1_0 = New NnsTextBox.NnsTextBox()
        Me.txt税込売単価1_0 = New NnsTextBox.NnsTextBox()
        Me.txt仕入単品CD1_0 = New NnsTextBox.NnsTextBox()
        Me.txt仕入先名1_0 = New NnsTextBox.NnsTextBox()
        Me.txt仕入先1_0 = New NnsTextBox.NnsTextBox()
        Me.lbl税抜原単価 = New System.Windows.Forms.Label()
        Me.lbl税込原単価_0 = New System.Windows.Forms.Label()
        Me.lbl税抜売単価_0 = New System.Windows.Forms.Label()
        Me.lbl税込売単価_0 = New System.Windows.Forms.Label()
        Me.lbl仕入単品CD_0 = New System.Windows.Forms.Label()
        Me.lbl仕入先名_0 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PnlMulti_1 = New System.Windows.Forms.Panel()
        Me.txt仕入先名1 = New NnsTextBox.NnsTextBox()
        Me.txt仕入先1 = New NnsTextBox.NnsTextBox()
        Me.lbl仕入先名_M = New System.Windows.Forms.Label()
        Me.lbl仕入先 = New System.Windows.Forms.Label()
        Me.lbl税率1_1_原価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称1_1_原価 = New System.Windows.Forms.Label()
        Me.lbl税率1_原価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称1_原価 = New System.Windows.Forms.Label()
        Me.lbl税分類1_原価 = New System.Windows.Forms.Label()
        Me.txt税分類1_1_原価 = New NnsTextBox.NnsTextBox()
        Me.lbl税抜原価1 = New System.Windows.Forms.Label()
        Me.lbl税込原価1 = New System.Windows.Forms.Label()
        Me.txt税抜原価1_1 = New NnsTextBox.NnsTextBox()
        Me.txt税込原価1_1 = New NnsTextBox.NnsTextBox()
        Me.lbl税率1_1_売価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称1_1_売価 = New System.Windows.Forms.Label()
        Me.lbl税率1_売価 = New System.Windows.Forms.Label()
        Me.txt税分類1_1_売価 = New NnsTextBox.NnsTextBox()
        Me.lbl税分類名称1_売価 = New System.Windows.Forms.Label()
        Me.lbl税分類1_売価 = New System.Windows.Forms.Label()
        Me.lbl税抜売単価1 = New System.Windows.Forms.Label()
        Me.lbl税込売単価1 = New System.Windows.Forms.Label()
        Me.txt税抜売価1_1 = New NnsTextBox.NnsTextBox()
        Me.txt税込売価1_1 = New NnsTextBox.NnsTextBox()
        Me.txt仕入単品CD1 = New NnsTextBox.NnsTextBox()
        Me.lbl仕入単品CD = New System.Windows.Forms.Label()
        Me.lbl税率1_2_売価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称1_2_売価 = New System.Windows.Forms.Label()
        Me.txt税分類1_2_売価 = New NnsTextBox.NnsTextBox()
        Me.txt税抜売価1_2 = New NnsTextBox.NnsTextBox()
        Me.txt税込売価1_2 = New NnsTextBox.NnsTextBox()
        Me.lblMkubnNm = New System.Windows.Forms.Label()
        Me.txtMkubn = New NnsTextBox.NnsTextBox()
        Me.lblMkubn = New System.Windows.Forms.Label()
        Me.txt親商品 = New NnsTextBox.NnsTextBox()
        Me.lbl親商品 = New System.Windows.Forms.Label()
        Me.txt棚番号3 = New NnsTextBox.NnsTextBox()
        Me.lbl棚番号3 = New System.Windows.Forms.Label()
        Me.txt棚番号2 = New NnsTextBox.NnsTextBox()
        Me.lbl棚番号2 = New System.Windows.Forms.Label()
        Me.txt期日指定売価S = New NnsTextBox.NnsTextBox()
        Me.lbl期日指定売価S = New System.Windows.Forms.Label()
        Me.txt期日指定売価 = New NnsTextBox.NnsTextBox()
        Me.lbl期日指定売価 = New System.Windows.Forms.Label()
        Me.txt予約売価S = New NnsTextBox.NnsTextBox()
        Me.lbl予約売価S = New System.Windows.Forms.Label()
        Me.txt予約売価 = New NnsTextBox.NnsTextBox()
        Me.lbl予約売価 = New System.Windows.Forms.Label()
        Me.txt劇物指定 = New NnsTextBox.NnsTextBox()
        Me.lbl劇物指定 = New System.Windows.Forms.Label()
        Me.txt肥料番号 = New NnsTextBox.NnsTextBox()
        Me.lbl肥料番号 = New System.Windows.Forms.Label()
        Me.lbl免税区分名 = New System.Windows.Forms.Label()
        Me.txt免税区分 = New NnsTextBox.NnsTextBox()
        Me.lbl免税区分 = New System.Windows.Forms.Label()
        Me.txt売上値引 = New NnsTextBox.NnsTextBox()
        Me.lbl売上値引 = New System.Windows.Forms.Label()
        Me.txtメーカー名 = New NnsTextBox.NnsTextBox()
        Me.txtOpen1 = New NnsTextBox.NnsTextBox()
        Me.lblOpen1 = New System.Windows.Forms.Label()
        Me.txtレポート = New NnsTextBox.NnsTextBox()
        Me.txt規格 = New NnsTextBox.NnsTextBox()
        Me.lbl規格 = New System.Windows.Forms.Label()
        Me.lbl担当者名 = New System.Windows.Forms.Label()
        Me.txt担当者 = New NnsTextBox.NnsTextBox()
        Me.lbl担当者 = New System.Windows.Forms.Label()
        Me.lblセット物区分コメント = New System.Windows.Forms.Label()
        Me.lbl委託区分コメント = New System.Windows.Forms.Label()
        Me.lbl税区分仕入コメント = New System.Windows.Forms.Label()
        Me.lbl税区分売上コメント = New System.Windows.Forms.Label()
        Me.lblミックスマッチ名 = New System.Windows.Forms.Label()
        Me.txt棚番号 = New NnsTextBox.NnsTextBox()
        Me.txtミックスマッチ = New NnsTextBox.NnsTextBox()
        Me.txtセット物区分 = New NnsTextBox.NnsTextBox()
        Me.txt委託区分 = New NnsTextBox.NnsTextBox()
        Me.txt税区分仕入 = New NnsTextBox.NnsTextBox()
        Me.txt税区分売上 = New NnsTextBox.NnsTextBox()
        Me.lbl部門名 = New System.Windows.Forms.Label()
        Me.lblクラス名 = New System.Windows.Forms.Label()
        Me.txt移動平均原価 = New NnsTextBox.NnsTextBox()
        Me.txt定価 = New NnsTextBox.NnsTextBox()
        Me.txtメーカー = New NnsTextBox.NnsTextBox()
        Me.txt部門 = New NnsTextBox.NnsTextBox()
        Me.txtクラス = New NnsTextBox.NnsTextBox()
        Me.txtカナ = New NnsTextBox.NnsTextBox()
        Me.txt商品名 = New NnsTextBox.NnsTextBox()
        Me.txtサブ商品 = New NnsTextBox.NnsTextBox()
        Me.lbl移動平均原価 = New System.Windows.Forms.Label()
        Me.lbl棚番号 = New System.Windows.Forms.Label()
        Me.lblミックスマッチ = New System.Windows.Forms.Label()
        Me.lblセット物区分 = New System.Windows.Forms.Label()
        Me.lbl委託区分 = New System.Windows.Forms.Label()
        Me.lbl税区分仕入 = New System.Windows.Forms.Label()
        Me.lbl税区分売上 = New System.Windows.Forms.Label()
        Me.lbl定価 = New System.Windows.Forms.Label()
        Me.lblメーカー = New System.Windows.Forms.Label()
        Me.lbl部門 = New System.Windows.Forms.Label()
        Me.lblクラス = New System.Windows.Forms.Label()
        Me.lblカナ = New System.Windows.Forms.Label()
        Me.lbl商品名 = New System.Windows.Forms.Label()
        Me.lblサブ商品CD = New System.Windows.Forms.Label()
        Me.lblレポート = New System.Windows.Forms.Label()
        Me.lblRecipt = New System.Windows.Forms.Label()
        Me.Tab価格設定 = New System.Windows.Forms.TabPage()
        Me.lbl仕入単品CD3 = New System.Windows.Forms.Label()
        Me.lbl仕入単品CD2 = New System.Windows.Forms.Label()
        Me.txt仕入単品CD3 = New NnsTextBox.NnsTextBox()
        Me.txt仕入単品CD2 = New NnsTextBox.NnsTextBox()
        Me.lbl税率3_1_原価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称3_1_原価 = New System.Windows.Forms.Label()
        Me.lbl税率3_原価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称3_原価 = New System.Windows.Forms.Label()
        Me.lbl税分類3_原価 = New System.Windows.Forms.Label()
        Me.txt税分類3_1_原価 = New NnsTextBox.NnsTextBox()
        Me.lbl税抜原価3 = New System.Windows.Forms.Label()
        Me.lbl税込原価3 = New System.Windows.Forms.Label()
        Me.txt税抜原価3_1 = New NnsTextBox.NnsTextBox()
        Me.txt税込原価3_1 = New NnsTextBox.NnsTextBox()
        Me.lbl税率3_1_売価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称3_1_売価 = New System.Windows.Forms.Label()
        Me.lbl税率3_売価 = New System.Windows.Forms.Label()
        Me.txt税分類3_1_売価 = New NnsTextBox.NnsTextBox()
        Me.lbl税分類名称3_売価 = New System.Windows.Forms.Label()
        Me.lbl税分類3_売価 = New System.Windows.Forms.Label()
        Me.lbl税抜売単価3 = New System.Windows.Forms.Label()
        Me.lbl税込売単価3 = New System.Windows.Forms.Label()
        Me.txt税抜売価3_1 = New NnsTextBox.NnsTextBox()
        Me.txt税込売価3_1 = New NnsTextBox.NnsTextBox()
        Me.lbl税率3_2_売価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称3_2_売価 = New System.Windows.Forms.Label()
        Me.txt税分類3_2_売価 = New NnsTextBox.NnsTextBox()
        Me.txt税抜売価3_2 = New NnsTextBox.NnsTextBox()
        Me.txt税込売価3_2 = New NnsTextBox.NnsTextBox()
        Me.lbl税率2_1_原価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称2_1_原価 = New System.Windows.Forms.Label()
        Me.lbl税率2_原価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称2_原価 = New System.Windows.Forms.Label()
        Me.lbl税分類2_原価 = New System.Windows.Forms.Label()
        Me.txt税分類2_1_原価 = New NnsTextBox.NnsTextBox()
        Me.lbl税抜原価2 = New System.Windows.Forms.Label()
        Me.lbl税込原価2 = New System.Windows.Forms.Label()
        Me.txt税抜原価2_1 = New NnsTextBox.NnsTextBox()
        Me.txt税込原価2_1 = New NnsTextBox.NnsTextBox()
        Me.lbl税率2_1_売価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称2_1_売価 = New System.Windows.Forms.Label()
        Me.lbl税率2_売価 = New System.Windows.Forms.Label()
        Me.txt税分類2_1_売価 = New NnsTextBox.NnsTextBox()
        Me.lbl税分類名称2_売価 = New System.Windows.Forms.Label()
        Me.lbl税分類2_売価 = New System.Windows.Forms.Label()
        Me.lbl税抜売単価2 = New System.Windows.Forms.Label()
        Me.lbl税込売単価2 = New System.Windows.Forms.Label()
        Me.txt税抜売価2_1 = New NnsTextBox.NnsTextBox()
        Me.txt税込売価2_1 = New NnsTextBox.NnsTextBox()
        Me.lbl税率2_2_売価 = New System.Windows.Forms.Label()
        Me.lbl税分類名称2_2_売価 = New System.Windows.Forms.Label()
        Me.txt税分類2_2_売価 = New NnsTextBox.NnsTextBox()
        Me.txt税抜売価2_2 = New NnsTextBox.NnsTextBox()
        Me.txt税込売価2_2 = New NnsTextBox.NnsTextBox()
        Me.txt仕入先名3 = New NnsTextBox.NnsTextBox()
        Me.txt仕入先3 = New NnsTextBox.NnsTextBox()
        Me.lbl仕入先名3 = New System.Windows.Forms.Label()
        Me.lbl仕入先3 = New System.Windows.Forms.Label()
        Me.txt仕入先名2 = New NnsTextBox.NnsTextBox()
        Me.txt仕入先2 = New NnsTextBox.NnsTextBox()
        Me.lbl仕入先名2 = New System.Windows.Forms.Label()
        Me.lbl仕入先2 = New System.Windows.Forms.Label()
        Me.tab発注 = New System.Windows.Forms.TabPage()
        Me.txt副仕入単価S = New NnsTextBox.NnsTextBox()
        Me.lbl副仕入単価S = New System.Windows.Forms.Label()
        Me.txt副仕入単価 = New NnsTextBox.NnsTextBox()
        Me.lbl副仕入単価 = New System.Windows.Forms.Label()
        Me.txt副単位 = New NnsTextBox.NnsTextBox()
        Me.lbl副単位 = New System.Windows.Forms.Label()
        Me.txt副入数 = New NnsTextBox.NnsTextBox()
        Me.lbl副入数 = New System.Windows.Forms.Label()
        Me.txt副発注 = New NnsTextBox.NnsTextBox()
        Me.lbl副発注 = New System.Windows.Forms.Label()
        Me.txt主仕入単価S = New NnsTextBox.NnsTextBox()
        Me.lbl主仕入単価S = New System.Windows.Forms.Label()
        Me.txt主仕入単価 = New NnsTextBox.NnsTextBox()
        Me.lbl主仕入単価 = New System.Windows.Forms.Label()
        Me.txt主単位 = New NnsTextBox.NnsTextBox()
        Me.lbl主単位 = New System.Windows.Forms.Label()
        Me.txt主入数 = New NnsTextBox.NnsTextBox()
        Me.lbl主入数 = New System.Windows.Forms.Label()
        Me.txt主発注 = New NnsTextBox.NnsTextBox()
        Me.lbl主発注 = New System.Windows.Forms.Label()
        Me.txt発注業者区分 = New NnsTextBox.NnsTextBox()
        Me.lbl発注業者区分 = New System.Windows.Forms.Label()
        Me.txt最大発注 = New NnsTextBox.NnsTextBox()
        Me.lbl最大発注 = New System.Windows.Forms.Label()
        Me.txt最小発注 = New NnsTextBox.NnsTextBox()
        Me.lbl最小発注 = New System.Windows.Forms.Label()
        Me.txt部門名発注 = New NnsTextBox.NnsTextBox()
        Me.txt商品名発注 = New NnsTextBox.NnsTextBox()
        Me.txt前回発注日 = New NnsTextBox.NnsTextBox()
        Me.lbl発注区分コメント = New System.Windows.Forms.Label()
        Me.txt発注停止日 = New NnsTextBox.NnsTextBox()
        Me.txt適正在庫 = New NnsTextBox.NnsTextBox()
        Me.txt発注単位数 = New NnsTextBox.NnsTextBox()
        Me.txt発注点 = New NnsTextBox.NnsTextBox()
        Me.txt発注区分 = New NnsTextBox.NnsTextBox()
        Me.lbl前回発注日 = New System.Windows.Forms.Label()
        Me.lbl発注停止日 = New System.Windows.Forms.Label()
        Me.lbl適正在庫 = New System.Windows.Forms.Label()
        Me.lbl発注単位数 = New System.Windows.Forms.Label()
        Me.lbl発注点 = New System.Windows.Forms.Label()
        Me.lbl発注区分 = New System.Windows.Forms.Label()
        Me.lbl部門名発注 = New System.Windows.Forms.Label()
        Me.lbl商品名発注 = New System.Windows.Forms.Label()
        Me.tabセット物 = New System.Windows.Forms.TabPage()
        Me.txt数量計 = New NnsTextBox.NnsTextBox()
        Me.lbl売価差 = New System.Windows.Forms.Label()
        Me.lbl原価差 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt売価計 = New NnsTextBox.NnsTextBox()
        Me.txt原価計 = New NnsTextBox.NnsTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl商品売価 = New System.Windows.Forms.Label()
        Me.lblMemo1 = New System.Windows.Forms.Label()
        Me.lbl商品原価 = New System.Windows.Forms.Label()
        Me.txt部門名セット物 = New NnsTextBox.NnsTextBox()
        Me.txt商品名セット物 = New NnsTextBox.NnsTextBox()
        Me.lbl部門名セット物 = New System.Windows.Forms.Label()
        Me.lbl商品名セット物 = New System.Windows.Forms.Label()
        Me.tabその他 = New System.Windows.Forms.TabPage()
        Me.lbl緊急登録ｺﾒﾝﾄ = New System.Windows.Forms.Label()
        Me.txt緊急登録 = New NnsTextBox.NnsTextBox()
        Me.lbl緊急登録 = New System.Windows.Forms.Label()
        Me.lbl季節名 = New System.Windows.Forms.Label()
        Me.lblサイズ名 = New System.Windows.Forms.Label()
        Me.lblカラー名 = New System.Windows.Forms.Label()
        Me.txt季節番号 = New NnsTextBox.NnsTextBox()
        Me.txtサイズ番号 = New NnsTextBox.NnsTextBox()
        Me.txtカラー番号 = New NnsTextBox.NnsTextBox()
        Me.lbl季節番号 = New System.Windows.Forms.Label()
        Me.lblサイズ番号 = New System.Windows.Forms.Label()
        Me.lblカラー番号 = New System.Windows.Forms.Label()
        Me.txtサイズ = New NnsTextBox.NnsTextBox()
        Me.txtカラー = New NnsTextBox.NnsTextBox()
        Me.txt品番 = New NnsTextBox.NnsTextBox()
        Me.lblサイズ = New System.Windows.Forms.Label()
        Me.lblカラー = New System.Windows.Forms.Label()
        Me.lbl品番 = New System.Windows.Forms.Label()
        Me.txtGAZOU = New NnsTextBox.NnsTextBox()
        Me.txtメモ = New NnsTextBox.NnsTextBox()
        Me.lblGAZOU = New System.Windows.Forms.Label()
        Me.lblメモ = New System.Windows.Forms.Label()
        Me.lbl単位名 = New System.Windows.Forms.Label()
        Me.lbl企画コード名6 = New System.Windows.Forms.Label()
        Me.lbl企画コード名5 = New System.Windows.Forms.Label()
        Me.lbl企画コード名4 = New System.Windows.Forms.Label()
        Me.lbl企画コード名3 = New System.Windows.Forms.Label()
        Me.lbl企画コード名2 = New System.Windows.Forms.Label()
        Me.lbl企画コード名1 = New System.Windows.Forms.Label()
        Me.lbl酒級名 = New System.Windows.Forms.Label()
        Me.txt単位 = New NnsTextBox.NnsTextBox()
        Me.txt入り数 = New NnsTextBox.NnsTextBox()
        Me.txt容量 = New NnsTextBox.NnsTextBox()
        Me.txt度数 = New NnsTextBox.NnsTextBox()
        Me.txt酒級 = New NnsTextBox.NnsTextBox()
        Me.lbl単位 = New System.Windows.Forms.Label()
        Me.lbl入り数 = New System.Windows.Forms.Label()
        Me.lbl容量 = New System.Windows.Forms.Label()
        Me.lbl度数 = New System.Windows.Forms.Label()
        Me.lbl酒級 = New System.Windows.Forms.Label()
        Me.txt締切日 = New NnsTextBox.NnsTextBox()
        Me.lbl締切日 = New System.Windows.Forms.Label()
        Me.txt発売日 = New NnsTextBox.NnsTextBox()
        Me.lbl発売日 = New System.Windows.Forms.Label()
        Me.txt決済日付 = New NnsTextBox.NnsTextBox()
        Me.lbl決済日付 = New System.Windows.Forms.Label()
        Me.lbl値引対象１コメント = New System.Windows.Forms.Label()
        Me.txt最終仕入 = New NnsTextBox.NnsTextBox()
        Me.lbl最終仕入 = New System.Windows.Forms.Label()
        Me.txt最初仕入 = New NnsTextBox.NnsTextBox()
        Me.lbl最初仕入 = New System.Windows.Forms.Label()
        Me.txt原価 = New NnsTextBox.NnsTextBox()
        Me.lbl原価 = New System.Windows.Forms.Label()
        Me.lbl品番区分名２ = New System.Windows.Forms.Label()
        Me.lbl品番区分名1 = New System.Windows.Forms.Label()
        Me.txt品番区分2 = New NnsTextBox.NnsTextBox()
        Me.txt品番区分1 = New NnsTextBox.NnsTextBox()
        Me.txt企画コード6 = New NnsTextBox.NnsTextBox()
        Me.txt企画コード5 = New NnsTextBox.NnsTextBox()
        Me.txt企画コード4 = New NnsTextBox.NnsTextBox()
        Me.txt企画コード3 = New NnsTextBox.NnsTextBox()
        Me.txt企画コード2 = New NnsTextBox.NnsTextBox()
        Me.txt企画コード1 = New NnsTextBox.NnsTextBox()
        Me.lbl品番区分2 = New System.Windows.Forms.Label()
        Me.lbl品番区分1 = New System.Windows.Forms.Label()
        Me.lbl企画コード6 = New System.Windows.Forms.Label()
        Me.lbl企画コード5 = New System.Windows.Forms.Label()
        Me.lbl企画コード4 = New System.Windows.Forms.Label()
        Me.lbl企画コード3 = New System.Windows.Forms.Label()
        Me.lbl企画コード2 = New System.Windows.Forms.Label()
        Me.lbl企画コード1 = New System.Windows.Forms.Label()
        Me.txtプレス検品金額 = New NnsTextBox.NnsTextBox()
        Me.lblプレス検品金額 = New System.Windows.Forms.Label()
        Me.txt部門名その他 = New NnsTextBox.NnsTextBox()
        Me.txt商品名その他 = New NnsTextBox.NnsTextBox()
        Me.lbl値引対象２コメント = New System.Windows.Forms.Label()
        Me.txt顧客販売単価3 = New NnsTextBox.NnsTextBox()
        Me.txt顧客販売単価2 = New NnsTextBox.NnsTextBox()
        Me.txt顧客販売単価1 = New NnsTextBox.NnsTextBox()
        Me.txtポイント倍数 = New NnsTextBox.NnsTextBox()
        Me.txt値引対象２ = New NnsTextBox.NnsTextBox()
        Me.txt値引対象１ = New NnsTextBox.NnsTextBox()
        Me.lbl顧客販売単価３ = New System.Windows.Forms.Label()
        Me.lbl顧客販売単価２ = New System.Windows.Forms.Label()
        Me.lbl顧客販売単価１ = New System.Windows.Forms.Label()
        Me.lblポイント倍数 = New System.Windows.Forms.Label()
        Me.lbl値引対象２ = New System.Windows.Forms.Label()
        Me.lbl値引対象１ = New System.Windows.Forms.Label()
        Me.lbl部門名その他 = New System.Windows.Forms.Label()
        Me.lbl商品名その他 = New System.Windows.Forms.Label()
        Me.Tab顧客売価 = New System.Windows.Forms.TabPage()
        Me.lbl顧客売価10 = New System.Windows.Forms.Label()
        Me.lbl顧客売価9 = New System.Windows.Forms.Label()
        Me.lbl顧客売価8 = New System.Windows.Forms.Label()
        Me.lbl顧客売価7 = New System.Windows.Forms.Label()
        Me.lbl顧客売価6 = New System.Windows.Forms.Label()
        Me.lbl顧客売価5 = New System.Windows.Forms.Label()
        Me.lbl顧客売価4 = New System.Windows.Forms.Label()
        Me.lbl顧客売価3 = New System.Windows.Forms.Label()
        Me.lbl顧客売価2 = New System.Windows.Forms.Label()
        Me.lbl顧客売価1 = New System.Windows.Forms.Label()
        Me.lblTAXOn = New System.Windows.Forms.Label()
        Me.lblTaxOFF = New System.Windows.Forms.Label()
        Me.txt顧客売価3S = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価4S = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価5S = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価6S = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価7S = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価8S = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価9S = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価10S = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価2S = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価1S = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価3 = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価4 = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価5 = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価6 = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価7 = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価8 = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価9 = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価10 = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価2 = New NnsTextBox.NnsTextBox()
        Me.txt顧客売価1 = New NnsTextBox.NnsTextBox()
        Me.FrmKey = New System.Windows.Forms.GroupBox()
        Me.PicImage = New System.Windows.Forms.PictureBox()
        Me.chkUseLabel = New System.Windows.Forms.CheckBox()
        Me.lbl在庫数 = New System.Windows.Forms.Label()
        Me.txt在庫数 = New NnsTextBox.NnsTextBox()
        Me.lblCopyTenpo = New System.Windows.Forms.Label()
        Me.lbl削除日 = New System.Windows.Forms.Label()
        Me.lbl最終買上日 = New System.Windows.Forms.Label()
        Me.lbl登録日 = New System.Windows.Forms.Label()
        Me.txt削除日 = New NnsTextBox.NnsTextBox()
        Me.txt最終買上日 = New NnsTextBox.NnsTextBox()
        Me.txt登録日 = New NnsTextBox.NnsTextBox()
        Me.lbl商品コメント = New System.Windows.Forms.Label()
        Me.txt商品 = New NnsTextBox.NnsTextBox()
        Me.lbl商品 = New System.Windows.Forms.Label()
        Me.lbl店舗名 = New System.Windows.Forms.Label()
        Me.txt店舗 = New NnsTextBox.NnsTextBox()
        Me.lbl店舗 = New System.Windows.Forms.Label()
        Me.lbl処理区分 = New System.Windows.Forms.Label()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.Mrsセット物一覧 = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Template13 = New Template1()
        Me.Tab商品.SuspendLayout()
        Me.tabメイン.SuspendLayout()
        Me.PnlMulti_0.SuspendLayout()
        Me.PnlMulti_1.SuspendLayout()
        Me.Tab価格設定.SuspendLayout()
        Me.tab発注.SuspendLayout()
        Me.tabセット物.SuspendLayout()
        Me.tabその他.SuspendLayout()
        Me.Tab顧客売価.SuspendLayout()
        Me.FrmKey.SuspendLayout()
        CType(Me.PicImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mrsセット物一覧, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab商品
        '
        Me.Tab商品.Controls.Add(Me.tabメイン)
        Me.Tab商品.Controls.Add(Me.Tab価格設定)
        Me.Tab商品.Controls.Add(Me.tab発注)
        Me.Tab商品.Controls.Add(Me.tabセット物)
        Me.Tab商品.Controls.Add(Me.tabその他)
        Me.Tab商品.Controls.Add(Me.Tab顧客売価)
        Me.Tab商品.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab商品.ItemSize = New System.Drawing.Size(201, 22)
        Me.Tab商品.Location = New System.Drawing.Point(-4, 180)
        Me.Tab商品.Name = "Tab商品"
        Me.Tab商品.SelectedIndex = 0
        Me.Tab商品.Size = New System.Drawing.Size(1015, 442)
        Me.Tab商品.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab商品.TabIndex = 0
        Me.Tab商品.TabStop = False
        '
        'tabメイン
        '
        Me.tabメイン.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabメイン.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabメイン.Controls.Add(Me.PnlMulti_0)
        Me.tabメイン.Controls.Add(Me.PnlMulti_1)
        Me.tabメイン.Controls.Add(Me.lblMkubnNm)
        Me.tabメイン.Controls.Add(Me.txtMkubn)
        Me.tabメイン.Controls.Add(Me.lblMkubn)
        Me.tabメイン.Controls.Add(Me.txt親商品)
        Me.tabメイン.Controls.Add(Me.lbl親商品)
        Me.tabメイン.Controls.Add(Me.txt棚番号3)
        Me.tabメイン.Controls.Add(Me.lbl棚番号3)
        Me.tabメイン.Controls.Add(Me.txt棚番号2)
        Me.tabメイン.Controls.Add(Me.lbl棚番号2)
        Me.tabメイン.Controls.Add(Me.txt期日指定売価S)
        Me.tabメイン.Controls.Add(Me.lbl期日指定売価S)
        Me.tabメイン.Controls.Add(Me.txt期日指定売価)
        Me.tabメイン.Controls.Add(Me.lbl期日指定売価)
        Me.tabメイン.Controls.Add(Me.txt予約売価S)
        Me.tabメイン.Controls.Add(Me.lbl予約売価S)
        Me.tabメイン.Controls.Add(Me.txt予約売価)
        Me.tabメイン.Controls.Add(Me.lbl予約売価)
        Me.tabメイン.Controls.Add(Me.txt劇物指定)
        Me.tabメイン.Controls.Add(Me.lbl劇物指定)
        Me.tabメイン.Controls.Add(Me.txt肥料番号)
        Me.tabメイン.Controls.Add(Me.lbl肥料番号)
        Me.tabメイン.Controls.Add(Me.lbl免税区分名)
        Me.tabメイン.Controls.Add(Me.txt免税区分)
        Me.tabメイン.Controls.Add(Me.lbl免税区分)
        Me.tabメイン.Controls.Add(Me.txt売上値引)
        Me.tabメイン.Controls.Add(Me.lbl売上値引)
        Me.tabメイン.Controls.Add(Me.txtメーカー名)
        Me.tabメイン.Controls.Add(Me.txtOpen1)
        Me.tabメイン.Controls.Add(Me.lblOpen1)
        Me.tabメイン.Controls.Add(Me.txtレポート)
        Me.tabメイン.Controls.Add(Me.txt規格)
        Me.tabメイン.Controls.Add(Me.lbl規格)
        Me.tabメイン.Controls.Add(Me.lbl担当者名)
        Me.tabメイン.Controls.Add(Me.txt担当者)
        Me.tabメイン.Controls.Add(Me.lbl担当者)
        Me.tabメイン.Controls.Add(Me.lblセット物区分コメント)
        Me.tabメイン.Controls.Add(Me.lbl委託区分コメント)
        Me.tabメイン.Controls.Add(Me.lbl税区分仕入コメント)
        Me.tabメイン.Controls.Add(Me.lbl税区分売上コメント)
        Me.tabメイン.Controls.Add(Me.lblミックスマッチ名)
        Me.tabメイン.Controls.Add(Me.txt棚番号)
        Me.tabメイン.Controls.Add(Me.txtミックスマッチ)
        Me.tabメイン.Controls.Add(Me.txtセット物区分)
        Me.tabメイン.Controls.Add(Me.txt委託区分)
        Me.tabメイン.Controls.Add(Me.txt税区分仕入)
        Me.tabメイン.Controls.Add(Me.txt税区分売上)
        Me.tabメイン.Controls.Add(Me.lbl部門名)
        Me.tabメイン.Controls.Add(Me.lblクラス名)
        Me.tabメイン.Controls.Add(Me.txt移動平均原価)
        Me.tabメイン.Controls.Add(Me.txt定価)
        Me.tabメイン.Controls.Add(Me.txtメーカー)
        Me.tabメイン.Controls.Add(Me.txt部門)
        Me.tabメイン.Controls.Add(Me.txtクラス)
        Me.tabメイン.Controls.Add(Me.txtカナ)
        Me.tabメイン.Controls.Add(Me.txt商品名)
        Me.tabメイン.Controls.Add(Me.txtサブ商品)
        Me.tabメイン.Controls.Add(Me.lbl移動平均原価)
        Me.tabメイン.Controls.Add(Me.lbl棚番号)
        Me.tabメイン.Controls.Add(Me.lblミックスマッチ)
        Me.tabメイン.Controls.Add(Me.lblセット物区分)
        Me.tabメイン.Controls.Add(Me.lbl委託区分)
        Me.tabメイン.Controls.Add(Me.lbl税区分仕入)
        Me.tabメイン.Controls.Add(Me.lbl税区分売上)
        Me.tabメイン.Controls.Add(Me.lbl定価)
        Me.tabメイン.Controls.Add(Me.lblメーカー)
        Me.tabメイン.Controls.Add(Me.lbl部門)
        Me.tabメイン.Controls.Add(Me.lblクラス)
        Me.tabメイン.Controls.Add(Me.lblカナ)
        Me.tabメイン.Controls.Add(Me.lbl商品名)
        Me.tabメイン.Controls.Add(Me.lblサブ商品CD)
        Me.tabメイン.Controls.Add(Me.lblレポート)
        Me.tabメイン.Controls.Add(Me.lblRecipt)
        Me.tabメイン.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabメイン.Location = New System.Drawing.Point(4, 26)
        Me.tabメイン.Name = "tabメイン"
        Me.tabメイン.Padding = New System.Windows.Forms.Padding(3)
        Me.tabメイン.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tabメイン.Size = New System.Drawing.Size(1007, 412)
        Me.tabメイン.TabIndex = 0
        Me.tabメイン.Tag = ""
        Me.tabメイン.Text = "メイン"
        Me.tabメイン.UseVisualStyleBackColor = True
        '
        'PnlMulti_0
        '
        Me.PnlMulti_0.BackColor = System.Drawing.Color.Transparent
        Me.PnlMulti_0.Controls.Add(Me.txt税抜特原価_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税込特原価_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税抜特売価_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税込特売価_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税抜原単価3_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税抜原単価2_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税込原単価3_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税込原単価2_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税抜売単価3_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税抜売単価2_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税込売単価3_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税込売単価2_0)
        Me.PnlMulti_0.Controls.Add(Me.txt仕入単品CD3_0)
        Me.PnlMulti_0.Controls.Add(Me.txt仕入単品CD2_0)
        Me.PnlMulti_0.Controls.Add(Me.txt仕入先名3_0)
        Me.PnlMulti_0.Controls.Add(Me.txt仕入先3_0)
        Me.PnlMulti_0.Controls.Add(Me.txt仕入先名2_0)
        Me.PnlMulti_0.Controls.Add(Me.txt仕入先2_0)
        Me.PnlMulti_0.Controls.Add(Me.lbl特売価格_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税抜原単価1_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税込原単価1_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税抜売単価1_0)
        Me.PnlMulti_0.Controls.Add(Me.txt税込売単価1_0)
        Me.PnlMulti_0.Controls.Add(Me.txt仕入単品CD1_0)
        Me.PnlMulti_0.Controls.Add(Me.txt仕入先名1_0)
        Me.PnlMulti_0.Controls.Add(Me.txt仕入先1_0)
        Me.PnlMulti_0.Controls.Add(Me.lbl税抜原単価)
        Me.PnlMulti_0.Controls.Add(Me.lbl税込原単価_0)
        Me.PnlMulti_0.Controls.Add(Me.lbl税抜売単価_0)
        Me.PnlMulti_0.Controls.Add(Me.lbl税込売単価_0)
        Me.PnlMulti_0.Controls.Add(Me.lbl仕入単品CD_0)
        Me.PnlMulti_0.Controls.Add(Me.lbl仕入先名_0)
        Me.PnlMulti_0.Controls.Add(Me.Label6)
        Me.PnlMulti_0.Location = New System.Drawing.Point(492, 11)
        Me.PnlMulti_0.Name = "PnlMulti_0"
        Me.PnlMulti_0.Size = New System.Drawing.Size(985, 121)
        Me.PnlMulti_0.TabIndex = 148
        '
        'txt税抜特原価_0
        '
        Me.txt税抜特原価_0.AcceptsReturn = True
        Me.txt税抜特原価_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜特原価_0.HideSelection = False
        Me.txt税抜特原価_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜特原価_0.Location = New System.Drawing.Point(821, 49)
        Me.txt税抜特原価_0.MaxLength = 16
        Me.txt税抜特原価_0.Name = "txt税抜特原価_0"
        Me.txt税抜特原価_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.カナ英数
        Me.txt税抜特原価_0.NnsDecimal = 2
        Me.txt税抜特原価_0.NnsDefault = "0"
        Me.txt税抜特原価_0.NnsErrValue = False
        Me.txt税抜特原価_0.NnsExitCheck = True
        Me.txt税抜特原価_0.NnsFormat = "#,##0.00"
        Me.txt税抜特原価_0.NnsMaxByte = 11
        Me.txt税抜特原価_0.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税抜特原価_0.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜特原価_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        Me.txt税抜特原価_0.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税抜特原価_0.NnsNextFocus = True
        Me.txt税抜特原価_0.NnsOnlyChar = ""
        Me.txt税抜特原価_0.NnsSelAll = True
        Me.txt税抜特原価_0.Nnsﾏｲﾅｽ = False
        Me.txt税抜特原価_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税抜特原価_0.TabIndex = 65
        Me.txt税抜特原価_0.Tag = "37"
        Me.txt税抜特原価_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込特原価_0
        '
        Me.txt税込特原価_0.AcceptsReturn = True
        Me.txt税込特原価_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込特原価_0.HideSelection = False
        Me.txt税込特原価_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込特原価_0.Location = New System.Drawing.Point(694, 49)
        Me.txt税込特原価_0.MaxLength = 16
        Me.txt税込特原価_0.Name = "txt税込特原価_0"
        Me.txt税込特原価_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.カナ英数
        Me.txt税込特原価_0.NnsDecimal = 2
        Me.txt税込特原価_0.NnsDefault = "0"
        Me.txt税込特原価_0.NnsErrValue = False
        Me.txt税込特原価_0.NnsExitCheck = True
        Me.txt税込特原価_0.NnsFormat = "#,##0.00"
        Me.txt税込特原価_0.NnsMaxByte = 11
        Me.txt税込特原価_0.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税込特原価_0.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込特原価_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        Me.txt税込特原価_0.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税込特原価_0.NnsNextFocus = True
        Me.txt税込特原価_0.NnsOnlyChar = ""
        Me.txt税込特原価_0.NnsSelAll = True
        Me.txt税込特原価_0.Nnsﾏｲﾅｽ = False
        Me.txt税込特原価_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税込特原価_0.TabIndex = 64
        Me.txt税込特原価_0.Tag = "36"
        Me.txt税込特原価_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税抜特売価_0
        '
        Me.txt税抜特売価_0.AcceptsReturn = True
        Me.txt税抜特売価_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜特売価_0.HideSelection = False
        Me.txt税抜特売価_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜特売価_0.Location = New System.Drawing.Point(567, 49)
        Me.txt税抜特売価_0.MaxLength = 16
        Me.txt税抜特売価_0.Name = "txt税抜特売価_0"
        Me.txt税抜特売価_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.カナ英数
        Me.txt税抜特売価_0.NnsDecimal = 0
        Me.txt税抜特売価_0.NnsDefault = "0"
        Me.txt税抜特売価_0.NnsErrValue = False
        Me.txt税抜特売価_0.NnsExitCheck = True
        Me.txt税抜特売価_0.NnsFormat = "#,##0"
        Me.txt税抜特売価_0.NnsMaxByte = 9
        Me.txt税抜特売価_0.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税抜特売価_0.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜特売価_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        Me.txt税抜特売価_0.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税抜特売価_0.NnsNextFocus = True
        Me.txt税抜特売価_0.NnsOnlyChar = ""
        Me.txt税抜特売価_0.NnsSelAll = True
        Me.txt税抜特売価_0.Nnsﾏｲﾅｽ = False
        Me.txt税抜特売価_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税抜特売価_0.TabIndex = 63
        Me.txt税抜特売価_0.Tag = "35"
        Me.txt税抜特売価_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込特売価_0
        '
        Me.txt税込特売価_0.AcceptsReturn = True
        Me.txt税込特売価_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込特売価_0.HideSelection = False
        Me.txt税込特売価_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込特売価_0.Location = New System.Drawing.Point(440, 49)
        Me.txt税込特売価_0.MaxLength = 16
        Me.txt税込特売価_0.Name = "txt税込特売価_0"
        Me.txt税込特売価_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.カナ英数
        Me.txt税込特売価_0.NnsDecimal = 0
        Me.txt税込特売価_0.NnsDefault = "0"
        Me.txt税込特売価_0.NnsErrValue = False
        Me.txt税込特売価_0.NnsExitCheck = True
        Me.txt税込特売価_0.NnsFormat = "#,##0"
        Me.txt税込特売価_0.NnsMaxByte = 9
        Me.txt税込特売価_0.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税込特売価_0.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込特売価_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        Me.txt税込特売価_0.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税込特売価_0.NnsNextFocus = True
        Me.txt税込特売価_0.NnsOnlyChar = ""
        Me.txt税込特売価_0.NnsSelAll = True
        Me.txt税込特売価_0.Nnsﾏｲﾅｽ = False
        Me.txt税込特売価_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税込特売価_0.TabIndex = 62
        Me.txt税込特売価_0.Tag = "34"
        Me.txt税込特売価_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税抜原単価3_0
        '
        Me.txt税抜原単価3_0.AcceptsReturn = True
        Me.txt税抜原単価3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜原単価3_0.HideSelection = False
        Me.txt税抜原単価3_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜原単価3_0.Location = New System.Drawing.Point(821, 94)
        Me.txt税抜原単価3_0.MaxLength = 16
        Me.txt税抜原単価3_0.Name = "txt税抜原単価3_0"
        Me.txt税抜原単価3_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.カナ英数
        Me.txt税抜原単価3_0.NnsDecimal = 2
        Me.txt税抜原単価3_0.NnsDefault = "0"
        Me.txt税抜原単価3_0.NnsErrValue = False
        Me.txt税抜原単価3_0.NnsExitCheck = True
        Me.txt税抜原単価3_0.NnsFormat = "#,##0.00"
        Me.txt税抜原単価3_0.NnsMaxByte = 11
        Me.txt税抜原単価3_0.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税抜原単価3_0.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜原単価3_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        Me.txt税抜原単価3_0.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税抜原単価3_0.NnsNextFocus = True
        Me.txt税抜原単価3_0.NnsOnlyChar = ""
        Me.txt税抜原単価3_0.NnsSelAll = True
        Me.txt税抜原単価3_0.Nnsﾏｲﾅｽ = False
        Me.txt税抜原単価3_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税抜原単価3_0.TabIndex = 79
        Me.txt税抜原単価3_0.Tag = "51"
        Me.txt税抜原単価3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税抜原単価2_0
        '
        Me.txt税抜原単価2_0.AcceptsReturn = True
        Me.txt税抜原単価2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜原単価2_0.HideSelection = False
        Me.txt税抜原単価2_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜原単価2_0.Location = New System.Drawing.Point(821, 71)
        Me.txt税抜原単価2_0.MaxLength = 16
        Me.txt税抜原単価2_0.Name = "txt税抜原単価2_0"
        Me.txt税抜原単価2_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.カナ英数
        Me.txt税抜原単価2_0.NnsDecimal = 2
        Me.txt税抜原単価2_0.NnsDefault = "0"
        Me.txt税抜原単価2_0.NnsErrValue = False
        Me.txt税抜原単価2_0.NnsExitCheck = True
        Me.txt税抜原単価2_0.NnsFormat = "#,##0.00"
        Me.txt税抜原単価2_0.NnsMaxByte = 11
        Me.txt税抜原単価2_0.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税抜原単価2_0.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜原単価2_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        Me.txt税抜原単価2_0.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税抜原単価2_0.NnsNextFocus = True
        Me.txt税抜原単価2_0.NnsOnlyChar = ""
        Me.txt税抜原単価2_0.NnsSelAll = True
        Me.txt税抜原単価2_0.Nnsﾏｲﾅｽ = False
        Me.txt税抜原単価2_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税抜原単価2_0.TabIndex = 72
        Me.txt税抜原単価2_0.Tag = "44"
        Me.txt税抜原単価2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込原単価3_0
        '
        Me.txt税込原単価3_0.AcceptsReturn = True
        Me.txt税込原単価3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込原単価3_0.HideSelection = False
        Me.txt税込原単価3_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込原単価3_0.Location = New System.Drawing.Point(694, 94)
        Me.txt税込原単価3_0.MaxLength = 16
        Me.txt税込原単価3_0.Name = "txt税込原単価3_0"
        Me.txt税込原単価3_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.カナ英数
        Me.txt税込原単価3_0.NnsDecimal = 2
        Me.txt税込原単価3_0.NnsDefault = "0"
        Me.txt税込原単価3_0.NnsErrValue = False
        Me.txt税込原単価3_0.NnsExitCheck = True
        Me.txt税込原単価3_0.NnsFormat = "#,##0.00"
        Me.txt税込原単価3_0.NnsMaxByte = 11
        Me.txt税込原単価3_0.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税込原単価3_0.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込原単価3_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        Me.txt税込原単価3_0.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税込原単価3_0.NnsNextFocus = True
        Me.txt税込原単価3_0.NnsOnlyChar = ""
        Me.txt税込原単価3_0.NnsSelAll = True
        Me.txt税込原単価3_0.Nnsﾏｲﾅｽ = False
        Me.txt税込原単価3_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税込原単価3_0.TabIndex = 78
        Me.txt税込原単価3_0.Tag = "50"
        Me.txt税込原単価3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込原単価2_0
        '
        Me.txt税込原単価2_0.AcceptsReturn = True
        Me.txt税込原単価2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込原単価2_0.HideSelection = False
        Me.txt税込原単価2_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込原単価2_0.Location = New System.Drawing.Point(694, 71)
        Me.txt税込原単価2_0.MaxLength = 16
        Me.txt税込原単価2_0.Name = "txt税込原単価2_0"
        Me.txt税込原単価2_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.カナ英数
        Me.txt税込原単価2_0.NnsDecimal = 2
        Me.txt税込原単価2_0.NnsDefault = "0"
        Me.txt税込原単価2_0.NnsErrValue = False
        Me.txt税込原単価2_0.NnsExitCheck = True
        Me.txt税込原単価2_0.NnsFormat = "#,##0.00"
        Me.txt税込原単価2_0.NnsMaxByte = 11
        Me.txt税込原単価2_0.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税込原単価2_0.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込原単価2_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        Me.txt税込原単価2_0.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税込原単価2_0.NnsNextFocus = True
        Me.txt税込原単価2_0.NnsOnlyChar = ""
        Me.txt税込原単価2_0.NnsSelAll = True
        Me.txt税込原単価2_0.Nnsﾏｲﾅｽ = False
        Me.txt税込原単価2_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税込原単価2_0.TabIndex = 71
        Me.txt税込原単価2_0.Tag = "43"
        Me.txt税込原単価2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税抜売単価3_0
        '
        Me.txt税抜売単価3_0.AcceptsReturn = True
        Me.txt税抜売単価3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜売単価3_0.HideSelection = False
        Me.txt税抜売単価3_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜売単価3_0.Location = New System.Drawing.Point(567, 94)
        Me.txt税抜売単価3_0.MaxLength = 16
        Me.txt税抜売単価3_0.Name = "txt税抜売単価3_0"
        Me.txt税抜売単価3_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.カナ英数
        Me.txt税抜売単価3_0.NnsDecimal = 0
        Me.txt税抜売単価3_0.NnsDefault = "0"
        Me.txt税抜売単価3_0.NnsErrValue = False
        Me.txt税抜売単価3_0.NnsExitCheck = True
        Me.txt税抜売単価3_0.NnsFormat = "#,##0"
        Me.txt税抜売単価3_0.NnsMaxByte = 9
        Me.txt税抜売単価3_0.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税抜売単価3_0.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜売単価3_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        Me.txt税抜売単価3_0.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税抜売単価3_0.NnsNextFocus = True
        Me.txt税抜売単価3_0.NnsOnlyChar = ""
        Me.txt税抜売単価3_0.NnsSelAll = True
        Me.txt税抜売単価3_0.Nnsﾏｲﾅｽ = False
        Me.txt税抜売単価3_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税抜売単価3_0.TabIndex = 77
        Me.txt税抜売単価3_0.Tag = "49"
        Me.txt税抜売単価3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税抜売単価2_0
        '
        Me.txt税抜売単価2_0.AcceptsReturn = True
        Me.txt税抜売単価2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜売単価2_0.HideSelection = False
        Me.txt税抜売単価2_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜売単価2_0.Location = New System.Drawing.Point(567, 71)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
    End Sub

    Friend WithEvents Tab商品 As System.Windows.Forms.TabControl
    Friend WithEvents tabメイン As System.Windows.Forms.TabPage
    Friend WithEvents PnlMulti_0 As System.Windows.Forms.Panel
    Friend WithEvents txt税抜特原価_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込特原価_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税抜特売価_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込特売価_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税抜原単価3_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税抜原単価2_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込原単価3_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込原単価2_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税抜売単価3_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税抜売単価2_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込売単価3_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込売単価2_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入単品CD3_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入単品CD2_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先名3_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先3_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先名2_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先2_0 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl特売価格_0 As System.Windows.Forms.Label
    Friend WithEvents txt税抜原単価1_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込原単価1_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税抜売単価1_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込売単価1_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入単品CD1_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先名1_0 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先1_0 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税抜原単価 As System.Windows.Forms.Label
    Friend WithEvents lbl税込原単価_0 As System.Windows.Forms.Label
    Friend WithEvents lbl税抜売単価_0 As System.Windows.Forms.Label
    Friend WithEvents lbl税込売単価_0 As System.Windows.Forms.Label
    Friend WithEvents lbl仕入単品CD_0 As System.Windows.Forms.Label
    Friend WithEvents lbl仕入先名_0 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PnlMulti_1 As System.Windows.Forms.Panel
    Friend WithEvents txt仕入先名1 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先1 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl仕入先名_M As System.Windows.Forms.Label
    Friend WithEvents lbl仕入先 As System.Windows.Forms.Label
    Friend WithEvents lbl税率1_1_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称1_1_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税率1_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称1_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類1_原価 As System.Windows.Forms.Label
    Friend WithEvents txt税分類1_1_原価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税抜原価1 As System.Windows.Forms.Label
    Friend WithEvents lbl税込原価1 As System.Windows.Forms.Label
    Friend WithEvents txt税抜原価1_1 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込原価1_1 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税率1_1_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称1_1_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税率1_売価 As System.Windows.Forms.Label
    Friend WithEvents txt税分類1_1_売価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税分類名称1_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類1_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税抜売単価1 As System.Windows.Forms.Label
    Friend WithEvents lbl税込売単価1 As System.Windows.Forms.Label
    Friend WithEvents txt税抜売価1_1 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込売価1_1 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入単品CD1 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl仕入単品CD As System.Windows.Forms.Label
    Friend WithEvents lbl税率1_2_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称1_2_売価 As System.Windows.Forms.Label
    Friend WithEvents txt税分類1_2_売価 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税抜売価1_2 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込売価1_2 As NnsTextBox.NnsTextBox
    Friend WithEvents lblMkubnNm As System.Windows.Forms.Label
    Friend WithEvents txtMkubn As NnsTextBox.NnsTextBox
    Friend WithEvents lblMkubn As System.Windows.Forms.Label
    Friend WithEvents txt親商品 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl親商品 As System.Windows.Forms.Label
    Friend WithEvents txt棚番号3 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl棚番号3 As System.Windows.Forms.Label
    Friend WithEvents txt棚番号2 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl棚番号2 As System.Windows.Forms.Label
    Friend WithEvents txt期日指定売価S As NnsTextBox.NnsTextBox
    Friend WithEvents lbl期日指定売価S As System.Windows.Forms.Label
    Friend WithEvents txt期日指定売価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl期日指定売価 As System.Windows.Forms.Label
    Friend WithEvents txt予約売価S As NnsTextBox.NnsTextBox
    Friend WithEvents lbl予約売価S As System.Windows.Forms.Label
    Friend WithEvents txt予約売価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl予約売価 As System.Windows.Forms.Label
    Friend WithEvents txt劇物指定 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl劇物指定 As System.Windows.Forms.Label
    Friend WithEvents txt肥料番号 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl肥料番号 As System.Windows.Forms.Label
    Friend WithEvents lbl免税区分名 As System.Windows.Forms.Label
    Friend WithEvents txt免税区分 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl免税区分 As System.Windows.Forms.Label
    Friend WithEvents txt売上値引 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl売上値引 As System.Windows.Forms.Label
    Friend WithEvents txtメーカー名 As NnsTextBox.NnsTextBox
    Friend WithEvents txtOpen1 As NnsTextBox.NnsTextBox
    Friend WithEvents lblOpen1 As System.Windows.Forms.Label
    Friend WithEvents txtレポート As NnsTextBox.NnsTextBox
    Friend WithEvents txt規格 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl規格 As System.Windows.Forms.Label
    Friend WithEvents lbl担当者名 As System.Windows.Forms.Label
    Friend WithEvents txt担当者 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl担当者 As System.Windows.Forms.Label
    Friend WithEvents lblセット物区分コメント As System.Windows.Forms.Label
    Friend WithEvents lbl委託区分コメント As System.Windows.Forms.Label
    Friend WithEvents lbl税区分仕入コメント As System.Windows.Forms.Label
    Friend WithEvents lbl税区分売上コメント As System.Windows.Forms.Label
    Friend WithEvents lblミックスマッチ名 As System.Windows.Forms.Label
    Friend WithEvents txt棚番号 As NnsTextBox.NnsTextBox
    Friend WithEvents txtミックスマッチ As NnsTextBox.NnsTextBox
    Friend WithEvents txtセット物区分 As NnsTextBox.NnsTextBox
    Friend WithEvents txt委託区分 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税区分仕入 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税区分売上 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl部門名 As System.Windows.Forms.Label
    Friend WithEvents lblクラス名 As System.Windows.Forms.Label
    Friend WithEvents txt移動平均原価 As NnsTextBox.NnsTextBox
    Friend WithEvents txt定価 As NnsTextBox.NnsTextBox
    Friend WithEvents txtメーカー As NnsTextBox.NnsTextBox
    Friend WithEvents txt部門 As NnsTextBox.NnsTextBox
    Friend WithEvents txtクラス As NnsTextBox.NnsTextBox
    Friend WithEvents txtカナ As NnsTextBox.NnsTextBox
    Friend WithEvents txt商品名 As NnsTextBox.NnsTextBox
    Friend WithEvents txtサブ商品 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl移動平均原価 As System.Windows.Forms.Label
    Friend WithEvents lbl棚番号 As System.Windows.Forms.Label
    Friend WithEvents lblミックスマッチ As System.Windows.Forms.Label
    Friend WithEvents lblセット物区分 As System.Windows.Forms.Label
    Friend WithEvents lbl委託区分 As System.Windows.Forms.Label
    Friend WithEvents lbl税区分仕入 As System.Windows.Forms.Label
    Friend WithEvents lbl税区分売上 As System.Windows.Forms.Label
    Friend WithEvents lbl定価 As System.Windows.Forms.Label
    Friend WithEvents lblメーカー As System.Windows.Forms.Label
    Friend WithEvents lbl部門 As System.Windows.Forms.Label
    Friend WithEvents lblクラス As System.Windows.Forms.Label
    Friend WithEvents lblカナ As System.Windows.Forms.Label
    Friend WithEvents lbl商品名 As System.Windows.Forms.Label
    Friend WithEvents lblサブ商品CD As System.Windows.Forms.Label
    Friend WithEvents lblレポート As System.Windows.Forms.Label
    Friend WithEvents lblRecipt As System.Windows.Forms.Label
    Friend WithEvents Tab価格設定 As System.Windows.Forms.TabPage
    Friend WithEvents lbl仕入単品CD3 As System.Windows.Forms.Label
    Friend WithEvents lbl仕入単品CD2 As System.Windows.Forms.Label
    Friend WithEvents txt仕入単品CD3 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入単品CD2 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税率3_1_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称3_1_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税率3_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称3_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類3_原価 As System.Windows.Forms.Label
    Friend WithEvents txt税分類3_1_原価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税抜原価3 As System.Windows.Forms.Label
    Friend WithEvents lbl税込原価3 As System.Windows.Forms.Label
    Friend WithEvents txt税抜原価3_1 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込原価3_1 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税率3_1_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称3_1_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税率3_売価 As System.Windows.Forms.Label
    Friend WithEvents txt税分類3_1_売価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税分類名称3_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類3_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税抜売単価3 As System.Windows.Forms.Label
    Friend WithEvents lbl税込売単価3 As System.Windows.Forms.Label
    Friend WithEvents txt税抜売価3_1 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込売価3_1 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税率3_2_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称3_2_売価 As System.Windows.Forms.Label
    Friend WithEvents txt税分類3_2_売価 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税抜売価3_2 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込売価3_2 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税率2_1_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称2_1_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税率2_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称2_原価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類2_原価 As System.Windows.Forms.Label
    Friend WithEvents txt税分類2_1_原価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税抜原価2 As System.Windows.Forms.Label
    Friend WithEvents lbl税込原価2 As System.Windows.Forms.Label
    Friend WithEvents txt税抜原価2_1 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込原価2_1 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税率2_1_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称2_1_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税率2_売価 As System.Windows.Forms.Label
    Friend WithEvents txt税分類2_1_売価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税分類名称2_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類2_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税抜売単価2 As System.Windows.Forms.Label
    Friend WithEvents lbl税込売単価2 As System.Windows.Forms.Label
    Friend WithEvents txt税抜売価2_1 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込売価2_1 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl税率2_2_売価 As System.Windows.Forms.Label
    Friend WithEvents lbl税分類名称2_2_売価 As System.Windows.Forms.Label
    Friend WithEvents txt税分類2_2_売価 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税抜売価2_2 As NnsTextBox.NnsTextBox
    Friend WithEvents txt税込売価2_2 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先名3 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先3 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl仕入先名3 As System.Windows.Forms.Label
    Friend WithEvents lbl仕入先3 As System.Windows.Forms.Label
    Friend WithEvents txt仕入先名2 As NnsTextBox.NnsTextBox
    Friend WithEvents txt仕入先2 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl仕入先名2 As System.Windows.Forms.Label
    Friend WithEvents lbl仕入先2 As System.Windows.Forms.Label
    Friend WithEvents tab発注 As System.Windows.Forms.TabPage
    Friend WithEvents txt副仕入単価S As NnsTextBox.NnsTextBox
    Friend WithEvents lbl副仕入単価S As System.Windows.Forms.Label
    Friend WithEvents txt副仕入単価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl副仕入単価 As System.Windows.Forms.Label
    Friend WithEvents txt副単位 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl副単位 As System.Windows.Forms.Label
    Friend WithEvents txt副入数 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl副入数 As System.Windows.Forms.Label
    Friend WithEvents txt副発注 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl副発注 As System.Windows.Forms.Label
    Friend WithEvents txt主仕入単価S As NnsTextBox.NnsTextBox
    Friend WithEvents lbl主仕入単価S As System.Windows.Forms.Label
    Friend WithEvents txt主仕入単価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl主仕入単価 As System.Windows.Forms.Label
    Friend WithEvents txt主単位 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl主単位 As System.Windows.Forms.Label
    Friend WithEvents txt主入数 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl主入数 As System.Windows.Forms.Label
    Friend WithEvents txt主発注 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl主発注 As System.Windows.Forms.Label
    Friend WithEvents txt発注業者区分 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl発注業者区分 As System.Windows.Forms.Label
    Friend WithEvents txt最大発注 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl最大発注 As System.Windows.Forms.Label
    Friend WithEvents txt最小発注 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl最小発注 As System.Windows.Forms.Label
    Friend WithEvents txt部門名発注 As NnsTextBox.NnsTextBox
    Friend WithEvents txt商品名発注 As NnsTextBox.NnsTextBox
    Friend WithEvents txt前回発注日 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl発注区分コメント As System.Windows.Forms.Label
    Friend WithEvents txt発注停止日 As NnsTextBox.NnsTextBox
    Friend WithEvents txt適正在庫 As NnsTextBox.NnsTextBox
    Friend WithEvents txt発注単位数 As NnsTextBox.NnsTextBox
    Friend WithEvents txt発注点 As NnsTextBox.NnsTextBox
    Friend WithEvents txt発注区分 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl前回発注日 As System.Windows.Forms.Label
    Friend WithEvents lbl発注停止日 As System.Windows.Forms.Label
    Friend WithEvents lbl適正在庫 As System.Windows.Forms.Label
    Friend WithEvents lbl発注単位数 As System.Windows.Forms.Label
    Friend WithEvents lbl発注点 As System.Windows.Forms.Label
    Friend WithEvents lbl発注区分 As System.Windows.Forms.Label
    Friend WithEvents lbl部門名発注 As System.Windows.Forms.Label
    Friend WithEvents lbl商品名発注 As System.Windows.Forms.Label
    Friend WithEvents tabセット物 As System.Windows.Forms.TabPage
    Friend WithEvents txt数量計 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl売価差 As System.Windows.Forms.Label
    Friend WithEvents lbl原価差 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt売価計 As NnsTextBox.NnsTextBox
    Friend WithEvents txt原価計 As NnsTextBox.NnsTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl商品売価 As System.Windows.Forms.Label
    Friend WithEvents lblMemo1 As System.Windows.Forms.Label
    Friend WithEvents lbl商品原価 As System.Windows.Forms.Label
    Friend WithEvents txt部門名セット物 As NnsTextBox.NnsTextBox
    Friend WithEvents txt商品名セット物 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl部門名セット物 As System.Windows.Forms.Label
    Friend WithEvents lbl商品名セット物 As System.Windows.Forms.Label
    Friend WithEvents tabその他 As System.Windows.Forms.TabPage
    Friend WithEvents lbl緊急登録ｺﾒﾝﾄ As System.Windows.Forms.Label
    Friend WithEvents txt緊急登録 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl緊急登録 As System.Windows.Forms.Label
    Friend WithEvents lbl季節名 As System.Windows.Forms.Label
    Friend WithEvents lblサイズ名 As System.Windows.Forms.Label
    Friend WithEvents lblカラー名 As System.Windows.Forms.Label
    Friend WithEvents txt季節番号 As NnsTextBox.NnsTextBox
    Friend WithEvents txtサイズ番号 As NnsTextBox.NnsTextBox
    Friend WithEvents txtカラー番号 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl季節番号 As System.Windows.Forms.Label
    Friend WithEvents lblサイズ番号 As System.Windows.Forms.Label
    Friend WithEvents lblカラー番号 As System.Windows.Forms.Label
    Friend WithEvents txtサイズ As NnsTextBox.NnsTextBox
    Friend WithEvents txtカラー As NnsTextBox.NnsTextBox
    Friend WithEvents txt品番 As NnsTextBox.NnsTextBox
    Friend WithEvents lblサイズ As System.Windows.Forms.Label
    Friend WithEvents lblカラー As System.Windows.Forms.Label
    Friend WithEvents lbl品番 As System.Windows.Forms.Label
    Friend WithEvents txtGAZOU As NnsTextBox.NnsTextBox
    Friend WithEvents txtメモ As NnsTextBox.NnsTextBox
    Friend WithEvents lblGAZOU As System.Windows.Forms.Label
    Friend WithEvents lblメモ As System.Windows.Forms.Label
    Friend WithEvents lbl単位名 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード名6 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード名5 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード名4 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード名3 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード名2 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード名1 As System.Windows.Forms.Label
    Friend WithEvents lbl酒級名 As System.Windows.Forms.Label
    Friend WithEvents txt単位 As NnsTextBox.NnsTextBox
    Friend WithEvents txt入り数 As NnsTextBox.NnsTextBox
    Friend WithEvents txt容量 As NnsTextBox.NnsTextBox
    Friend WithEvents txt度数 As NnsTextBox.NnsTextBox
    Friend WithEvents txt酒級 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl単位 As System.Windows.Forms.Label
    Friend WithEvents lbl入り数 As System.Windows.Forms.Label
    Friend WithEvents lbl容量 As System.Windows.Forms.Label
    Friend WithEvents lbl度数 As System.Windows.Forms.Label
    Friend WithEvents lbl酒級 As System.Windows.Forms.Label
    Friend WithEvents txt締切日 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl締切日 As System.Windows.Forms.Label
    Friend WithEvents txt発売日 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl発売日 As System.Windows.Forms.Label
    Friend WithEvents txt決済日付 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl決済日付 As System.Windows.Forms.Label
    Friend WithEvents lbl値引対象１コメント As System.Windows.Forms.Label
    Friend WithEvents txt最終仕入 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl最終仕入 As System.Windows.Forms.Label
    Friend WithEvents txt最初仕入 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl最初仕入 As System.Windows.Forms.Label
    Friend WithEvents txt原価 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl原価 As System.Windows.Forms.Label
    Friend WithEvents lbl品番区分名２ As System.Windows.Forms.Label
    Friend WithEvents lbl品番区分名1 As System.Windows.Forms.Label
    Friend WithEvents txt品番区分2 As NnsTextBox.NnsTextBox
    Friend WithEvents txt品番区分1 As NnsTextBox.NnsTextBox
    Friend WithEvents txt企画コード6 As NnsTextBox.NnsTextBox
    Friend WithEvents txt企画コード5 As NnsTextBox.NnsTextBox
    Friend WithEvents txt企画コード4 As NnsTextBox.NnsTextBox
    Friend WithEvents txt企画コード3 As NnsTextBox.NnsTextBox
    Friend WithEvents txt企画コード2 As NnsTextBox.NnsTextBox
    Friend WithEvents txt企画コード1 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl品番区分2 As System.Windows.Forms.Label
    Friend WithEvents lbl品番区分1 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード6 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード5 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード4 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード3 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード2 As System.Windows.Forms.Label
    Friend WithEvents lbl企画コード1 As System.Windows.Forms.Label
    Friend WithEvents txtプレス検品金額 As NnsTextBox.NnsTextBox
    Friend WithEvents lblプレス検品金額 As System.Windows.Forms.Label
    Friend WithEvents txt部門名その他 As NnsTextBox.NnsTextBox
    Friend WithEvents txt商品名その他 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl値引対象２コメント As System.Windows.Forms.Label
    Friend WithEvents txt顧客販売単価3 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客販売単価2 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客販売単価1 As NnsTextBox.NnsTextBox
    Friend WithEvents txtポイント倍数 As NnsTextBox.NnsTextBox
    Friend WithEvents txt値引対象２ As NnsTextBox.NnsTextBox
    Friend WithEvents txt値引対象１ As NnsTextBox.NnsTextBox
    Friend WithEvents lbl顧客販売単価３ As System.Windows.Forms.Label
    Friend WithEvents lbl顧客販売単価２ As System.Windows.Forms.Label
    Friend WithEvents lbl顧客販売単価１ As System.Windows.Forms.Label
    Friend WithEvents lblポイント倍数 As System.Windows.Forms.Label
    Friend WithEvents lbl値引対象２ As System.Windows.Forms.Label
    Friend WithEvents lbl値引対象１ As System.Windows.Forms.Label
    Friend WithEvents lbl部門名その他 As System.Windows.Forms.Label
    Friend WithEvents lbl商品名その他 As System.Windows.Forms.Label
    Friend WithEvents Tab顧客売価 As System.Windows.Forms.TabPage
    Friend WithEvents lbl顧客売価10 As System.Windows.Forms.Label
    Friend WithEvents lbl顧客売価9 As System.Windows.Forms.Label
    Friend WithEvents lbl顧客売価8 As System.Windows.Forms.Label
    Friend WithEvents lbl顧客売価7 As System.Windows.Forms.Label
    Friend WithEvents lbl顧客売価6 As System.Windows.Forms.Label
    Friend WithEvents lbl顧客売価5 As System.Windows.Forms.Label
    Friend WithEvents lbl顧客売価4 As System.Windows.Forms.Label
    Friend WithEvents lbl顧客売価3 As System.Windows.Forms.Label
    Friend WithEvents lbl顧客売価2 As System.Windows.Forms.Label
    Friend WithEvents lbl顧客売価1 As System.Windows.Forms.Label
    Friend WithEvents lblTAXOn As System.Windows.Forms.Label
    Friend WithEvents lblTaxOFF As System.Windows.Forms.Label
    Friend WithEvents txt顧客売価3S As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価4S As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価5S As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価6S As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価7S As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価8S As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価9S As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価10S As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価2S As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価1S As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価3 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価4 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価5 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価6 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価7 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価8 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価9 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価10 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価2 As NnsTextBox.NnsTextBox
    Friend WithEvents txt顧客売価1 As NnsTextBox.NnsTextBox
    Friend WithEvents FrmKey As System.Windows.Forms.GroupBox
    Friend WithEvents PicImage As System.Windows.Forms.PictureBox
    Friend WithEvents chkUseLabel As System.Windows.Forms.CheckBox
    Friend WithEvents lbl在庫数 As System.Windows.Forms.Label
    Friend WithEvents txt在庫数 As NnsTextBox.NnsTextBox
    Friend WithEvents lblCopyTenpo As System.Windows.Forms.Label
    Friend WithEvents lbl削除日 As System.Windows.Forms.Label
    Friend WithEvents lbl最終買上日 As System.Windows.Forms.Label
    Friend WithEvents lbl登録日 As System.Windows.Forms.Label
    Friend WithEvents txt削除日 As NnsTextBox.NnsTextBox
    Friend WithEvents txt最終買上日 As NnsTextBox.NnsTextBox
    Friend WithEvents txt登録日 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl商品コメント As System.Windows.Forms.Label
    Friend WithEvents txt商品 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl商品 As System.Windows.Forms.Label
    Friend WithEvents lbl店舗名 As System.Windows.Forms.Label
    Friend WithEvents txt店舗 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl店舗 As System.Windows.Forms.Label
    Friend WithEvents lbl処理区分 As System.Windows.Forms.Label
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents Mrsセット物一覧 As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Template13 As Template1
End Class
