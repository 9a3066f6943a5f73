Imports System.Xml.XPath
Imports System.ComponentModel

Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Designer variable used to keep track of non-visual components.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	
	#Region "定数・フィールド宣言"
	
	#Region "プロジェクト設定など"
	
	Public ps As New ProjectSetting			'MakeType自体の設定 それぞれのプロジェクトで個性を持たせる
	Private us As New UserSetting			'ユーザーが作り出し保持している設定　汎用性があり、変更が少ない
	Public aps As New AppSetting		'プログラム自体の設定　各ウィンドウ位置など
	
	#End Region
	
	#Region "デコンパイル関連"
	
	Private MeStartingFlag As Boolean = False
	
	#End Region
	
	#Region "暗号化関連"
	
	Private PrimaryCode As String = "86b2a7cebd889ec6afaf"
	Private SecondaryCode As String = "91b5abaaa79a91cacba89dcf958bac"
	
	#End Region
	
	#Region "メインタブ関連"
	
	''' <summary>
	''' Six entries, indexes 0 to 5.
	''' </summary>
	Private TempSelectBtn_ZOrder(5) As Integer
	Private CharBtnVisible(5) As Boolean
	
	#End Region
	
	#Region "キャラクタータブ関連"
	
	Private IfSettingFlag As Boolean = False

	Private ScrSizeSettingFlag As Boolean = False
	
	''' <summary>
	''' Bound 5 gives six slots, indexes 0 to 5; these four arrays share one index per slot.
	''' </summary>
	Private TempScript1(5) As String
	Private TempScript2(5) As String
	Private SelectedEventIndex(5) As Integer
	Private SelectedLabelIndex(5) As Integer
	
	#End Region
	
	#Region "設定タブ関連"
	
	Private _FontFamily As String = "MS UI Gothic"
	
	#End Region
	#End Region
	
	Public Sub New()
		InitializeComponent()
	End Sub
	
	''' <summary>
	''' Disposes resources used by the form.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try 
			' Components are released only on an explicit Dispose call, not from the finalizer
			' path where disposing is false.
			If disposing Then
				If components IsNot Nothing Then
					components.Dispose()
				End If
			End If
			
		Finally
			' In Finally so the base form is still disposed even if releasing the components
			' throws.
			MyBase.Dispose(disposing)
		End Try
	End Sub
	
End Class
