' Declares the designer half of a Windows Forms window: the calculator's input, result and working
' values as fields, plus the tab pages, text boxes, buttons and labels it shows. The constructor
' calls InitializeComponent, which creates those controls and assigns them to the WithEvents
' fields, so handlers tied to them with Handles clauses can only fire after it runs. The value
' fields and temp fields are shared by every method of the partial class. Dispose releases the
' component container when the form is disposed.
Imports Microsoft.VisualBasic.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1_Old
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public and typed Object, so other code can read or replace it; it starts as one Japanese
    ''' string of two words joined by an ideographic comma.
    ''' </summary>
    Public Msg_YesNo As Object = "はい、いいえ"
    ''' <summary>
    ''' These message strings start as Nothing and stay so until something assigns them.
    ''' </summary>
    Private Msg_Label_1 As String
    Private Msg_Label_2 As String
    Private Msg_Button_Close As String
    Private Msg_Button_Yes As String
    Private Msg_Button_No As String

    ''' <summary>
    ''' Working values are typed Object, so arithmetic and comparisons on them are late bound at
    ''' run time. A value of another type, such as a Double result, can replace the boxed
    ''' Integer each starts with. Sex_Calc alone starts at 1; the rest start at 0.
    ''' </summary>
    Private Sex_Calc As Object = 1
    Private Age_Calc As Object = 0
    Private Setake_Calc As Object = 0
    Private Mekata_Calc As Object = 0
    Private Setake_BSA As Object = 0
    Private Mekata_BSA As Object = 0
    Private DuBois_BSA As Object = 0
    Private sCCr_Calc As Object = 0
    Private sCys_Calc As Object = 0
    Private eCCr_CG As Object = 0
    Private eGFR_cr As Object = 0
    Private eGFR_cys As Object = 0
    ''' <summary>
    ''' Scratch fields shared by all methods of the form; a value one call leaves in them is
    ''' still there for the next call.
    ''' </summary>
    Private temp_S As String
    Private temp_D As Double
    Private temp_D1 As Double
    Private temp_D2 As Double

    ''' <summary>
    ''' Four opaque colors built with Color.FromArgb(red, green, blue), which fixes alpha at
    ''' 255, and held as Object; for example, iro_Dame is red 255, green 204, blue 255.
    ''' </summary>
    Private iro_Check As Object = Color.FromArgb(255, 255, 224)
    Private iro_Dame As Object = Color.FromArgb(255, 204, 255)
    Private iro_OK As Object = Color.FromArgb(192, 255, 255)
    Private iro_Go As Object = Color.FromArgb(192, 255, 192)

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The container is released only when disposing is True and it was ever assigned;
            ' a finalizer-driven call passes False and skips it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox_Setake_BSA As TextBox
    Friend WithEvents Button_clear_BSA As Button
    Friend WithEvents Label_Mekata_BSA As Label
    Friend WithEvents TextBox_Mekata_BSA As TextBox
    Friend WithEvents Label_DuBios2_BSA As Label
    Friend WithEvents Label_DuBios1_BSA As Label
    Friend WithEvents Label_Takahira12_BSA As Label
    Friend WithEvents Label_Takahira13_BSA As Label
    Friend WithEvents Label_Takahira11_BSA As Label
    Friend WithEvents Label_Takahira22_BSA As Label
    Friend WithEvents Label_Takahira23_BSA As Label
    Friend WithEvents Label_Fujimoto22_BSA As Label
    Friend WithEvents Label_Fujimoto23_BSA As Label
    Friend WithEvents Label_Fujimoto12_BSA As Label
    Friend WithEvents Label_Fujimoto13_BSA As Label
    Friend WithEvents Label_Fujimoto11_BSA As Label
    Friend WithEvents Label_Fujimoto32_BSA As Label
    Friend WithEvents Label_Fujimoto33_BSA As Label
    Friend WithEvents Label_Kurazumi32_BSA As Label
    Friend WithEvents Label_Kurazumi33_BSA As Label
    Friend WithEvents Label_Kurazumi22_BSA As Label
    Friend WithEvents Label_Kurazumi23_BSA As Label
    Friend WithEvents Label_Kurazumi12_BSA As Label
    Friend WithEvents Label_Kurazumi13_BSA As Label
    Friend WithEvents Label_Kurazumi11_BSA As Label
    Friend WithEvents Label_Mosteller2_BSA As Label
    Friend WithEvents Label_Mosteller1 As Label
    Friend WithEvents Label_Schlich22_BSA As Label
    Friend WithEvents Label_Schlich23 As Label
    Friend WithEvents Label_Schlich12_BSA As Label
    Friend WithEvents Label_Schlich13 As Label
    Friend WithEvents Label_Schlich11 As Label
    Friend WithEvents Label_Coment_BSA As Label
    Friend WithEvents Label_Sansyou01 As Label
    Friend WithEvents Label_Sansyou02 As Label
    Friend WithEvents Label_Mosteller3 As Label
    Friend WithEvents TextBox2_Sansyou As TextBox
    Friend WithEvents Label_Sansyou03 As Label
    Friend WithEvents Label_Box As Label
    ''' <summary>
    ''' Button__Age_Calc also has a double underscore and is a separate field from
    ''' TextBox_Age_Calc.
    ''' </summary>
    Friend WithEvents Button__Age_Calc As Button
End Class
