''' <summary>
''' Holds Simplified Chinese display text for a trading application's screens as public string
''' fields, grouped by use: login and stock-order labels, menu captions, button captions, section
''' headers, and tooltip title and prompt pairs. Nothing in the class computes anything; a caller
''' reads a field from an instance and shows its value on a control. The fields are public instance
''' variables, not constants, so code must create an instance to read them, and any holder of that
''' instance can overwrite a value at runtime. Field names follow prefix groups (Lbl_, Str_, Btn_,
''' Hdr_, Stt_ and Stc_), and renaming a field breaks any code that refers to it by name.
''' </summary>
Public Class Class_ZH_CN
	'User Login
	Public Lbl_Password As String = "密码:"
	Public Lbl_Timeout As String = "服务超时:"
	Public Lbl_TradingMode As String = "交易模式:"
	Public Lbl_UserName As String = "用户名:"
	Public Lbl_Version As String = "版本:"
	''' <summary>
	''' The doubled quote inside the literal is VB's escape for one double-quote character, so this
	''' value ends with a quote mark after the mode text.
	''' </summary>
	Public Lbl_Version_Debug As String = "版本: 开发员模式"""
	Public Lbl_WebServices As String = "网路服务:"

	'Stock Order
	Public Lbl_FundManager As String = "基金经理:"
	Public Lbl_Strategy As String = "战略:"
	Public Lbl_TransactionType As String = "交易类型:"
	Public Lbl_Exchange As String = "外汇:"
	Public Lbl_StockCode As String = "股份代号:"
	''' <summary>
	''' The vertical bar is literal text placed between the two captions it combines; Lbl_Price_Rate
	''' below uses the same form.
	''' </summary>
	Public Lbl_StockCode_Percent As String = "股份代号 | %:"
	Public Lbl_Price As String = "价格:"
	Public Lbl_Price_Rate As String = "价格 | 汇率:"
	Public Lbl_StockName As String = "股票名称:"
	Public Lbl_IssuerCode As String = "发行人代码:"
	Public Lbl_IssuerGrp As String = "发行人集团:"
	Public Lbl_Sector As String = "扇形:"
	Public Lbl_SectorCode As String = "扇区的代码:"
	Public Lbl_PriceClosed As String = "收市价:"
	Public Lbl_TradeDate As String = "交易日:"
	Public Lbl_Com1stVolBroker As String = "第一全年经纪:"
	Public Lbl_Com1stVolBrokerPerc As String = "第一全年经纪 %:"
	Public Lbl_Com2ndVolBroker As String = "第二全年经纪:"
	Public Lbl_Com2ndVolBrokerPerc As String = "第二全年经纪 %:"
	Public Lbl_OrderLotRounding As String = "订单自动四舍五入:"

	'Menu Button Control
	Public Str_Allocation As String = "分配"
	Public Str_Melbevel As String = "雷达股票"
	Public Str_Order As String = "订购"
	Public Str_OrderData As String = "订单数据"
	Public Str_OrderFundView As String = "基金查看"
	Public Str_Printing As String = "印刷"
	Public Str_StockOrder As String = "股票订购"
	Public Str_StockOrderAmendment As String = "订单变更"
	Public Str_StockAllocation As String = "订单分配"
	Public Str_StockReAllocation As String = "订单重新分配"
	Public Str_StockCombine As String = "订单组合"
	Public Str_StockCancellation As String = "取消订单"
	Public Str_Utilities As String = "实用工具"
	Public Str_OrderStockView As String = "股票观看"
	Public Str_OrderPrintBuyLocal As String = "打印确认购买"
	Public Str_OrderPrintSellLocal As String = "打印销售确认"
	Public Str_OrderPrintBuyForeign As String = "打印购买确认（国外）"
	Public Str_OrderPrintSellForeign As String = "打印销售确认（外国）"
	Public Str_OrderPrintAll As String = "打印所有交易"
	''' <summary>
	''' GTC stays as the same Latin abbreviation; Stc_GTC below spells it out as Good Till Cancel.
	''' </summary>
	Public Str_GTC As String = "GTC"
	''' <summary>
	''' The leading asterisk and the space after it are part of the displayed text.
	''' </summary>
	Public Str_OrderRoundWarning As String = "* 改变该选项将重置"

	'Common
	Public Btn_Exit As String = "退出"
	Public Btn_Login As String = "登录"

	'MelbeVel
	Public Btn_Unsatisfied As String = "不满意"
	Public Btn_Broker As String = "经纪人"

	'Stock Approval
	Public Btn_Approved As String = "已批准"
	Public Btn_Pending As String = "听候"
	Public Btn_Rejected As String = "拒绝"

	'Stock Order
	Public Btn_Print As String = "打印"
	Public Btn_Breaches As String = "违反"
	Public Btn_Save As String = "保存"


	'Header
	Public Hdr_Login As String = "请输入登录资料"
	Public Hdr_OrderInformation As String = "订购信息"
	Public Hdr_StockInformation As String = "股票信息"
	Public Hdr_ComBrokerExpo As String = "公司经纪曝光"
	Public Hdr_TradeOption As String = "贸易选项"

	'Tooltip
	Public Stt_Username As String = "用户名"
	Public Stc_Username As String = "请输入用户名"
	Public Stt_Password As String = "密码"
	Public Stc_Password As String = "请输入密码"
	Public Stt_WebService As String = "互联网服务地址"
	Public Stc_WebService As String = "请输入互联网服务地址"
	Public Stt_Login As String = "登录"
	''' <summary>
	''' The product name inside this prompt stays in Latin letters.
	''' </summary>
	Public Stc_Login As String = "点击登录 OnePortFolio.NET"
	Public Stt_Exit As String = "退出"
	Public Stc_Exit As String = "点击退出"

	'Tooltip Stock Order
	Public Stt_StockOrder As String = "股票订购"
	Public Stc_StockOrder As String = "点击查看股票订单屏幕"

	Public Stt_StockOrderAmendment As String = "订购修订"
	Public Stc_StockOrderAmendment As String = "点击查看订单修订的屏幕"

	Public Stt_StockAllocation As String = "订单分配"
	Public Stc_StockAllocation As String = "点击查看订单分配屏幕"

	Public Stt_StockReAllocation As String = "订单重新分配"
	Public Stc_StockReAllocation As String = "点击查看订单重新分配屏幕"

	Public Stt_StockCombine As String = "订单组合"
	Public Stc_StockCombine As String = "点击查看订单组合画面"

	''' <summary>
	''' From this pair to the end of the class, the tooltip values are English text, not Chinese, so
	''' any screen using these fields shows these tooltips in English.
	''' </summary>
	Public Stt_StockCancellation As String = "Order Cancellation"
	Public Stc_StockCancellation As String = "Click to View Order Cancellation Screen"


	Public Stt_StockOrderData As String = "Order Data"
	Public Stc_StockOrderData As String = "Click to View Order Data Screen"

	Public Stt_StockFundView As String = "Fund View"
	Public Stc_StockFundView As String = "Click to View Fund View Screen"

	Public Stt_StockStockView As String = "Stock View"
	Public Stc_StockStockView As String = "Click to View Stock View Screen"


	''' <summary>
	''' The single Stt_StockPrint title serves five Stc_StockPrint prompts, one for each of the
	''' Str_OrderPrint captions above.
	''' </summary>
	Public Stt_StockPrint As String = "Print"
	Public Stc_StockPrintBuyLocal As String = "Click to View Purchase Confirmation (Local)"
	Public Stc_StockPrintSellLocal As String = "Click to View Sell Confirmation (Local)"
	Public Stc_StockPrintBuyForeign As String = "Click to View Purchase Confirmation (Foreign)"
	Public Stc_StockPrintSellForeign As String = "Click to View Sell Confirmation (Foreign)"
	Public Stc_StockPrintAll As String = "Click To View All Transaction"

	Public Stt_TradingMode As String = "Trading Mode"
	Public Stc_TradingMode As String = "Please Select Trading Mode"

	Public Stt_FundManager As String = "Fund Manager"
	Public Stc_FundManager As String = "Please Select Fund Manager"

	Public Stt_Strategy As String = "Strategy"
	Public Stc_Strategy As String = "Please Select Strategy"

	Public Stt_TransactionType As String = "Transaction Type"
	Public Stc_TransactionType As String = "Please Select Buy Or Sell"

	Public Stt_GTC As String = "GTC"
	Public Stc_GTC As String = "Check if the Order is Good Till Cancel"

	Public Stt_Exchange As String = "Exchange"
	Public Stc_Exchange As String = "Please Key in Exchange Name Or Exchange Code and Press Enter"

	Public Stt_Stock As String = "Stock"
	Public Stc_Stock As String = "Please Key in Stock Name Or Stock Code and Press Enter"

	Public Stt_Price As String = "Price"
	Public Stc_Price As String = "Please Key in Transaction Price"

	Public Stt_ExchangeRate As String = "Exchange Rate"
	Public Stc_ExchangeRate As String = "Please Key in Exchange Rate"

	Public Stt_TradeDate As String = "Trade Date"
	Public Stc_TradeDate As String = "Trade Date of Transaction"

	'Tooltip MelbeVel
	Public Stt_Unsatisfied As String = "Unsatisfied Order"
	Public Stc_Unsatisfied As String = "Click to View All Unsatisfied Orders"

	''' <summary>
	''' The abbreviation with a full stop is part of the title text.
	''' </summary>
	Public Stt_FavBroker As String = "Fav. Brokers"
	Public Stc_FavBroker As String = "Click to Change The Favorite Brokers"

	'Tootip Stock Approval
	Public Stt_Approved As String = "Approved Approval"
	Public Stc_Approved As String = "Click to View Approved Approval"

	Public Stt_Pending As String = "Pending Approval"
	Public Stc_Pending As String = "Click to View Pending Approval"

	Public Stt_Rejected As String = "Rejected Approval"
	Public Stc_Rejected As String = "Click to View Rejected Approval"

	Public Stt_RefreshApproval As String = "Refresh"
	Public Stc_RefreshApproval As String = "Click to Refresh Approval List"

	''' <summary>
	''' Stt_Print and Stt_StockPrint hold the same text but are separate fields, so changing one
	''' does not change the other.
	''' </summary>
	Public Stt_Print As String = "Print"
	Public Stc_PrintDI As String = "Click to Print Dealing Instruction Sheet."

	'Tooltips Stock Order
	Public Stt_ViewBreaches As String = "View Breaches"
	Public Stc_ViewBreaches As String = "Click To View The Breaches Details"

	Public Stt_Save As String = "Save"
	''' <summary>
	''' The save button's prompt speaks of confirming the order, while Btn_Save itself reads only as
	''' save.
	''' </summary>
	Public Stc_SaveOrder As String = "Click To Confirm Order"

End Class
