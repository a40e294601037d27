Partial Public Class form1
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.

    '노트 페이지 번호
    Dim nowRoomNum As String = "18"
    '방 정보 데이터
    Dim roomData(31) As Hashtable
    '노트 관련
    Dim editMaoTable() As String = {"maoName", "maoEquip", "maoPur", "maoEquipPur", "maoSkill1", "maoSkill2", "maoSkill3", "maoSkill4", "maoSkill5"}
    ''' <summary>
    ''' Parallel to editDataTableTextBox: the key at each index belongs to the text box at the same
    ''' index, so both arrays must keep the same length (11) and order.
    ''' </summary>
    Dim editDataTable() As String = {"roomName", "accName", "mobName", "mobEquip", "mobPur", "equipPur", "skill1", "skill2", "skill3", "skill4", "roomMemo"}                                                    '수정할 수 있는 데이터 목록
    Dim editDataTableTextBox() As String = {"editRoomName", "editAcc", "editMobName", "editEquip", "editMobPur", "editEquipPur", "editSkill1", "editSkill2", "editSkill3", "editSkill4", "editRoomMemo"}   '수정할 수 있는 데이터 오브젝트 목록

    '미인식 리스트
    Dim freeList1(30) As String
    ''' <summary>
    ''' Bound 30 gives 31 slots, 0 to 30, like freeList1.
    ''' </summary>
    Dim freeList2(30) As String
    Dim freeList3(30) As String

    '검색 리스트 배열
    Dim searchList1(1000) As Hashtable

    Dim homePoint As New Point

    '데이터베이스
    Dim databaseTable() As String = {"id", "name", "elements", "target", "type"}
    Dim maoData As New Hashtable

    '수정 데이터
    Dim editData As New Hashtable

    '저장 경로
    Dim saveDir As String = "./save"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even when disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
