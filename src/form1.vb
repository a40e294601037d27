' Declares the controls and in-memory tables of a Windows Forms window as fields of a partial
' class, so the rest of the class can read their state and respond to their events. Each control
' is a Friend WithEvents field, which lets any method of the class attach to it with a Handles
' clause. A tab control with its pages, many elemCheck check boxes, buttons, text boxes, a picture
' box, a save dialog and three tool tips make up the visible state. Five Hashtable arrays are the
' class's lookup tables, and the ZXing and System.Drawing.Imaging imports bring barcode and
' image-format types into scope.
Imports ZXing
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds non-visual components; like any field it is Nothing until something assigns it, so
    ''' disposal code has to check it before calling Dispose.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a different TabPage to it moves every
    ''' Handles-bound handler from the old object to the new one; this holds for every WithEvents
    ''' field declared here.
    ''' </summary>
    Friend WithEvents searchPage3 As System.Windows.Forms.TabPage
    Friend WithEvents searchPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The elemCheck fields are not declared in numeric order, and declaration order has no effect
    ''' on screen position or tab order, so code has to reach each box by its name.
    ''' </summary>
    Friend WithEvents elemCheck25 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck24 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck23 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck10 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck9 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck22 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck21 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck17 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck20 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck18 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck15 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck14 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck19 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck12 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck13 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck11 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck16 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck8 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck7 As System.Windows.Forms.CheckBox
    Friend WithEvents searchPage2 As System.Windows.Forms.TabPage
    Friend WithEvents elemCheck51 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck50 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck49 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck48 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck47 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck46 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck45 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck44 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck43 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck42 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck41 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck40 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck39 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck38 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck37 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck36 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck35 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck34 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck33 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck32 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck31 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck30 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck29 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck27 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck28 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck26 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck62 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck61 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck60 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck59 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck58 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck57 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck56 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck55 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck54 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck53 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck52 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck71 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck70 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck69 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck68 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck67 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck66 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck65 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck64 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck63 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck87 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck86 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck85 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck84 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents elemCheck83 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck82 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck81 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents elemCheck80 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck79 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck78 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck77 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck76 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck75 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck74 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck73 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck72 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents elemCheck1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Pages show in the order they sit in the TabPages collection, not in the order the page
    ''' fields are declared.
    ''' </summary>
    Friend WithEvents searchTab1 As System.Windows.Forms.TabControl
    Friend WithEvents elemCheck88 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A DomainUpDown stores its items as objects; SelectedItem is Nothing while SelectedIndex is
    ''' -1, for example when the typed text matches no item, so reads of the selection need that
    ''' case handled.
    ''' </summary>
    Friend WithEvents pickelBox As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two are independent check boxes rather than radio buttons, so both can be checked, or
    ''' both cleared, at the same time; any logic reading them has to cover all four combinations.
    ''' </summary>
    Friend WithEvents scopUpper As System.Windows.Forms.CheckBox
    Friend WithEvents scopDowner As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents dunSSButton As System.Windows.Forms.Button
    ''' <summary>
    ''' FileName is meaningful only when ShowDialog returns DialogResult.OK; after Cancel it keeps
    ''' whatever value it had before.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents openSSfolderButton As System.Windows.Forms.Button
    Friend WithEvents elemCheck92 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck91 As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents elemCheck90 As System.Windows.Forms.CheckBox
    Friend WithEvents elemCheck89 As System.Windows.Forms.CheckBox
    Friend WithEvents saveQRButton As System.Windows.Forms.Button
    Friend WithEvents loadQRButton As System.Windows.Forms.Button
    Friend WithEvents debugTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents loadTXButton As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each ToolTip keeps its own control-to-text map and its own delay settings, so a text set on
    ''' one of the three tool tips does not show through the others.
    ''' </summary>
    Friend WithEvents tipsHowTo As System.Windows.Forms.ToolTip
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents captionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents tipsCaptionCheck As System.Windows.Forms.ToolTip
    Friend WithEvents tipsUnImp As System.Windows.Forms.ToolTip
    Friend WithEvents resetButton As System.Windows.Forms.Button
    Friend WithEvents saveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents codeClearButton As System.Windows.Forms.Button
    Friend WithEvents codeCopyButton As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label here is unqualified while the fields above use System.Windows.Forms.Label; since this
    ''' file imports neither System.Windows.Forms nor anything else that defines Label, the name
    ''' resolves through a project-wide import.
    ''' </summary>
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label

    '表示している部屋のテキストボックス
    '表示されている部屋の番号
    '部屋の連想配列(全部)
    'NoteTableの名前
    'DB検索フリーエリアのテーブル
    '検索結果の部屋の連想配列(全部)
    '初期化時読み込まれるデータの連想配列
    Private roomDataBase() As Hashtable
    ''' <summary>
    ''' These arrays are Nothing until sized, so indexing one first throws NullReferenceException;
    ''' after ReDim roomDataBase(2) there are three slots, 0 to 2, and each stays Nothing until a
    ''' New Hashtable is put in it.
    ''' </summary>
    Private mobDataBase() As Hashtable
    ''' <summary>
    ''' A Hashtable takes untyped keys and values, so reads need a cast; Add with a key already
    ''' present throws ArgumentException while assigning through the indexer overwrites, and reading
    ''' a missing key returns Nothing instead of throwing.
    ''' </summary>
    Private skillDataBase() As Hashtable
    Private equipDataBase() As Hashtable
    Private accDataBase() As Hashtable
    '最初のポイント
    'DBのテーブル
    'セーブディレクトリ


End Class
