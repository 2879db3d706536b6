''' <summary>
''' この計算プラグイン
''' </summary>
Public Class Plugin

    ''' <summary>
    ''' ウィザードに表示する名称
    ''' </summary>
    Public ReadOnly Property Name As String = "柱列式連続地中壁 施工歩掛計算"

    ''' <summary>
    ''' 設定値データテーブルでこのプラグインの値を表すキー
    ''' </summary>
    Public ReadOnly Property PluginName As String = "ContinuationUndergroundWallPillarSequence"

End Class
