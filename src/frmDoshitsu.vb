Public Class frmDoshitsu
    ''' <summary>
    ''' Rebuilds the soil list before showing the given soil code and length, so repeated calls do
    ''' not duplicate entries.
    ''' </summary>
    Public Sub edit(ByVal Doshitsu As Single, ByVal Length As Single)
        'ｺﾝﾎﾞﾎﾞｯｸｽのクリア
        Me.cmbDoshitsu.Items.Clear()

        'ｺﾝﾎﾞﾎﾞｯｸｽの設定
        Me.cmbDoshitsu.Items.Add("砂質土・レキ質土 掘削径550mm：N値 15未満", 11)
        ' Tens digit 1–2 means sandy or gravelly soil and 3–4 cohesive soil, odd for 550mm bore
        ' and even for 600mm; units 1–4 step through the N-value bands, e.g. 23 is sandy, 600mm, N
        ' 30 to under 45.
        Me.cmbDoshitsu.Items.Add("砂質土・レキ質土 掘削径550mm：N値 15以上30未満", 12)
        Me.cmbDoshitsu.Items.Add("砂質土・レキ質土 掘削径550mm：N値 30以上45未満", 13)
        Me.cmbDoshitsu.Items.Add("砂質土・レキ質土 掘削径550mm：N値 45以上", 14)
        Me.cmbDoshitsu.Items.Add("砂質土・レキ質土 掘削径600mm：N値 15未満", 21)
        Me.cmbDoshitsu.Items.Add("砂質土・レキ質土 掘削径600mm：N値 15以上30未満", 22)
        Me.cmbDoshitsu.Items.Add("砂質土・レキ質土 掘削径600mm：N値 30以上45未満", 23)
        Me.cmbDoshitsu.Items.Add("砂質土・レキ質土 掘削径600mm：N値 45以上", 24)
        Me.cmbDoshitsu.Items.Add("粘性土 掘削径550mm：N値 15未満", 31)
        Me.cmbDoshitsu.Items.Add("粘性土 掘削径550mm：N値 15以上30未満", 32)
        Me.cmbDoshitsu.Items.Add("粘性土 掘削径550mm：N値 30以上45未満", 33)
        Me.cmbDoshitsu.Items.Add("粘性土 掘削径550mm：N値 45以上", 34)
        Me.cmbDoshitsu.Items.Add("粘性土 掘削径600mm：N値 15未満", 41)
        Me.cmbDoshitsu.Items.Add("粘性土 掘削径600mm：N値 15以上30未満", 42)
        Me.cmbDoshitsu.Items.Add("粘性土 掘削径600mm：N値 30以上45未満", 43)
        Me.cmbDoshitsu.Items.Add("粘性土 掘削径600mm：N値 45以上", 44)
        Me.cmbDoshitsu.SelectStdItem()
        If Doshitsu = vbNullString Then
            ' Code 11 is the first entry: sandy soil, 550mm, N under 15.
            Me.cmbDoshitsu.SelectedValue = 11
        Else
            Me.cmbDoshitsu.SelectedValue = Doshitsu
        End If

        Me.numLength.Value = Length

        ' Puts focus on the soil list.
        Me.cmbDoshitsu.Select()
    End Sub

End Class
