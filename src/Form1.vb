' Designer-generated partial half of Form1, a Windows Forms form, which declares its buttons and
' picture boxes as WithEvents fields along with public input, mode and position fields that any
' code holding the form can read and change.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls, and assigning a
    ''' different control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button

    ''' <summary>
    ''' Public String fields like this one hold Nothing until something assigns them.
    ''' </summary>
    Public Mondai As String
    Public InPosi As Integer        '次に入力する数値の位置
    Public PreviousSuuji As String  '直前の数字の値をいれるところ
    ''' <summary>
    ''' Integer fields here start at zero, so zero is the mode in effect until code sets another.
    ''' </summary>
    Public InMode As Integer 'ナンプレの編集モード
    Public MemoMode As Integer
    Public InSuuji As String         '入力された数値

    Public MemoPosi As Integer      'メモで書く数字に合わせて、一つずれる
    Public HojoLevel As Integer


    Public Pointer As Integer

    Public PrevPos As Integer        'ひとつ前の回答ブロック
End Class
