''' <summary>
''' Keeps two in-memory bird lists: a fixed-size recent array sized from the numOfRecentBirds
''' setting with the newest at index 0, and an unbounded everyday ArrayList of BirdData. The getters
''' return the live collections, so callers share the same data.
''' </summary>
Public Class SaveData

    Public Structure BirdData
        Public BirdID As Integer
        Public BirdName As String
    End Structure

    '最近の鳥
    Public m_RecentBirds() As BirdData

    '毎日の鳥
    Public m_EverydayBirds As ArrayList

    Public Sub New()
        ReDim m_RecentBirds(My.Settings.numOfRecentBirds - 1)
        m_EverydayBirds = New ArrayList()
    End Sub

    '最近の鳥用のデータの追加
    Public Sub AddRecentBird(ByVal BirdID As Integer, ByVal BirdName As String)
        Dim i As Integer
        Dim num As Integer
        Try
            num = m_RecentBirds.Length - 1
        Catch ex As NullReferenceException
            num = 0
        End Try
        ' With one slot (num 0) there is nothing to shift, and the new bird overwrites index 0.
        If num <> 0 Then
            ' Copies from the end backwards: with Length 3, num is 2, so slot 1 moves to 2, then 0
            ' moves to 1, dropping the oldest and freeing index 0.
            For i = 0 To num - 1
                m_RecentBirds(num - (i)) = m_RecentBirds(num - (i + 1))
            Next
        End If
        m_RecentBirds(0).BirdID = BirdID
        m_RecentBirds(0).BirdName = BirdName
    End Sub

    Public Function GetRecentBirds() As BirdData()
        Return m_RecentBirds
    End Function

    '毎日の鳥用のデータ追加
    Public Sub AddEverydayBirds(ByVal BirdID As Integer, ByVal BirdName As String)
        Dim b As New BirdData
        b.BirdID = BirdID
        b.BirdName = BirdName
        m_EverydayBirds.Add(b)
    End Sub

    '確認種一覧リストデータの取得
    Public Function GetEverydayBirds() As ArrayList
        Return m_EverydayBirds
    End Function

    '確認種一覧リストデータの消去
    Public Sub ClearEverydayBirds()
        m_EverydayBirds.Clear()
    End Sub

    '記憶数の容量再設定
    Public Sub InitializeNumOfRecentBirds(ByVal numOfRecentBirds As Integer)
        ' Clamped so index 0 always exists for AddRecentBird.
        If numOfRecentBirds < 1 Then
            numOfRecentBirds = 1
        End If
        ' Preserve keeps entries from index 0, so shrinking drops the oldest ones.
        ReDim Preserve m_RecentBirds(numOfRecentBirds - 1)
    End Sub
End Class
