''' <summary>
''' Lends its designer-built picture boxes to modGearTypeCalc and then disposes itself. On load it
''' shrinks to 1×1 and makes red transparent, then fills the shared arrays picHandle (13 boxes) and
''' picN (82 boxes, picN00 to picN81). It calls P010_回転数字初期作成処理 only after both arrays are filled.
''' </summary>
Public Class frmParts

    ''' <summary>
    ''' The arrays must be assigned before the P010 call, in this order.
    ''' </summary>
    Private Sub frmParts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load '2014/12/04 Add

        ' At 1×1 pixels the form shows almost nothing while Load runs.
        Me.Width = 1
        Me.Height = 1

        ' Red pixels on this form are drawn as see-through.
        Me.TransparencyKey = Color.Red      '透過する色を設定します。

        'TENコントロール配列にコントロールを設定
        modGearTypeCalc.picHandle = {picHandle00, picHandle01, picHandle02, picHandle03, picHandle04, picHandle05, _
                                    picHandle06, picHandle07, picHandle08, picHandle09, picHandle10, picHandle11, _
                                    picHandle12}
        '2014/12/04 Add  End

        'NINコントロール配列にコントロールを設定
        modGearTypeCalc.picN = {picN00, picN01, picN02, picN03, picN04, picN05, _
                                picN06, picN07, picN08, picN09, picN10, picN11, _
                                picN12, picN13, picN14, picN15, picN16, picN17, _
                                picN18, picN19, picN20, picN21, picN22, picN23, _
                                picN24, picN25, picN26, picN27, picN28, picN29, _
                                picN30, picN31, picN32, picN33, picN34, picN35, _
                                picN36, picN37, picN38, picN39, picN40, picN41, _
                                picN42, picN43, picN44, picN45, picN46, picN47, _
                                picN48, picN49, picN50, picN51, picN52, picN53, _
                                picN54, picN55, picN56, picN57, picN58, picN59, _
                                picN60, picN61, picN62, picN63, picN64, picN65, _
                                picN66, picN67, picN68, picN69, picN70, picN71, _
                                picN72, picN73, picN74, picN75, picN76, picN77, _
                                picN78, picN79, picN80, picN81}

        'コントロールの位置を初期位置下に設定
        Call modGearTypeCalc.P010_回転数字初期作成処理()

        ' The form is disposed at the end of its own Load.
        Me.Dispose()

    End Sub
End Class
