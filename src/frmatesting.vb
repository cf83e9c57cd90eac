' A DevExpress user control lays out a large set of buttons and routes every one of their Click
' events to a single handler. A click shows a message box and then sets DialogResult to OK on the
' form that hosts the control. The expected order is: construct the control, place it on a form
' shown with ShowDialog, then let the user press any button. The handler ignores which button
' raised the event. So the caller only learns that a button was pressed, not which one or what its
' label said.
Imports DevExpress.XtraEditors

Partial Public Class frmatesting
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' InitializeComponent creates and assigns the designer's WithEvents button fields. In Visual
    ''' Basic, the Handles clause below is attached to a button only when its field is assigned. A
    ''' handler set up before this call would therefore receive no clicks. Any setup that touches
    ''' the buttons must come after it. The Measure and Price arguments are not read anywhere in the
    ''' shown body, so the control looks and behaves the same whatever values a caller passes.
    ''' </summary>
    Public Sub New(Measure As String, Price As Double)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' This one handler serves every button in the Handles list, and sender is never examined, so
    ''' all of them produce the same outcome. A button added in the designer responds only once it
    ''' is added to this list. Removing a name here silences that button, and the designer still
    ''' compiles. To react differently per button, the code would have to inspect sender, for
    ''' example by casting it to SimpleButton and reading its Text or Name. Nothing in the body does
    ''' that today.
    ''' </summary>
    Private Sub SimpleButton248_Click(sender As Object, e As EventArgs) Handles _
        b50.Click, btn2dot5.Click, btn3.Click, btn3dot5.Click, btn4.Click, btn4dot5.Click, btn5.Click, btn8.Click, btn7.Click, btn6.Click, _
        btn2.Click, btn1Dot5.Click, btn1.Click, b900.Click, b800.Click, b700.Click, b600.Click, b550.Click, b500.Click, b450.Click, _
        b400.Click, b350.Click, b300.Click, b250.Click, b200.Click, b150.Click, b100.Click, btn10.Click, btn9.Click, _
        SimpleButton96.Click, SimpleButton97.Click, SimpleButton98.Click, SimpleButton92.Click, SimpleButton93.Click, SimpleButton94.Click, SimpleButton95.Click, _
        SimpleButton88.Click, SimpleButton89.Click, SimpleButton90.Click, SimpleButton91.Click, SimpleButton32.Click, SimpleButton33.Click, SimpleButton34.Click, _
        SimpleButton35.Click, SimpleButton36.Click, SimpleButton37.Click, SimpleButton41.Click, SimpleButton42.Click, SimpleButton43.Click, _
        SimpleButton59.Click, SimpleButton60.Click, SimpleButton61.Click, SimpleButton62.Click, SimpleButton63.Click, SimpleButton64.Click, SimpleButton65.Click, _
        SimpleButton66.Click, SimpleButton67.Click, SimpleButton68.Click, SimpleButton69.Click, SimpleButton70.Click, SimpleButton71.Click, SimpleButton72.Click, _
        SimpleButton73.Click, SimpleButton74.Click, SimpleButton75.Click, SimpleButton76.Click, SimpleButton77.Click, SimpleButton78.Click, SimpleButton79.Click, _
        SimpleButton80.Click, SimpleButton81.Click, SimpleButton82.Click, SimpleButton83.Click, SimpleButton84.Click, SimpleButton85.Click, SimpleButton86.Click, _
        SimpleButton87.Click, SimpleButton1.Click, SimpleButton2.Click, SimpleButton3.Click, SimpleButton4.Click, SimpleButton5.Click, SimpleButton6.Click, _
        SimpleButton7.Click, SimpleButton8.Click, SimpleButton9.Click, SimpleButton10.Click, SimpleButton11.Click, SimpleButton12.Click, SimpleButton13.Click, _
        SimpleButton14.Click, SimpleButton15.Click, SimpleButton16.Click, SimpleButton17.Click, SimpleButton18.Click, SimpleButton19.Click, SimpleButton20.Click, _
        SimpleButton21.Click, SimpleButton22.Click, SimpleButton23.Click, SimpleButton24.Click, SimpleButton25.Click, SimpleButton26.Click, SimpleButton27.Click, _
        SimpleButton28.Click, SimpleButton29.Click, SimpleButton102.Click, SimpleButton103.Click, SimpleButton104.Click, SimpleButton105.Click, _
        SimpleButton99.Click, SimpleButton100.Click, SimpleButton101.Click, SimpleButton30.Click, SimpleButton31.Click, SimpleButton38.Click, SimpleButton39.Click, _
        SimpleButton40.Click, SimpleButton44.Click, SimpleButton45.Click, SimpleButton46.Click, SimpleButton47.Click, SimpleButton48.Click, SimpleButton49.Click, _
        SimpleButton50.Click, SimpleButton51.Click, SimpleButton52.Click, SimpleButton53.Click, SimpleButton54.Click, SimpleButton55.Click, SimpleButton56.Click, _
        SimpleButton57.Click, SimpleButton58.Click, SimpleButton106.Click, SimpleButton107.Click, SimpleButton108.Click, SimpleButton109.Click, _
        SimpleButton248.Click, SimpleButton249.Click, SimpleButton250.Click, SimpleButton251.Click, SimpleButton252.Click, SimpleButton253.Click, SimpleButton254.Click, _
        SimpleButton255.Click, SimpleButton256.Click, SimpleButton257.Click, SimpleButton258.Click, SimpleButton259.Click, SimpleButton260.Click, SimpleButton261.Click, _
        SimpleButton262.Click, SimpleButton263.Click, SimpleButton264.Click, SimpleButton265.Click, SimpleButton266.Click, SimpleButton267.Click, SimpleButton268.Click, _
        SimpleButton269.Click, SimpleButton270.Click, SimpleButton271.Click, SimpleButton272.Click, SimpleButton273.Click, SimpleButton274.Click, SimpleButton275.Click, _
        SimpleButton276.Click, SimpleButton277.Click, SimpleButton278.Click, SimpleButton279.Click, SimpleButton280.Click, SimpleButton281.Click, SimpleButton282.Click, _
        SimpleButton283.Click, SimpleButton284.Click, SimpleButton285.Click, SimpleButton286.Click, SimpleButton287.Click, SimpleButton288.Click, SimpleButton289.Click, _
        SimpleButton290.Click, SimpleButton291.Click, SimpleButton292.Click, SimpleButton293.Click, _
        SimpleButton110.Click, SimpleButton111.Click, SimpleButton112.Click, SimpleButton113.Click, SimpleButton114.Click, SimpleButton115.Click, SimpleButton116.Click, _
        SimpleButton117.Click, SimpleButton118.Click, SimpleButton119.Click, SimpleButton120.Click, SimpleButton121.Click, SimpleButton122.Click, SimpleButton123.Click, _
        SimpleButton124.Click, SimpleButton125.Click, SimpleButton126.Click, SimpleButton127.Click, SimpleButton128.Click, SimpleButton129.Click, SimpleButton130.Click, _
        SimpleButton131.Click, SimpleButton132.Click, SimpleButton133.Click, SimpleButton134.Click, SimpleButton135.Click, SimpleButton136.Click, SimpleButton137.Click, _
        SimpleButton138.Click, SimpleButton139.Click, SimpleButton140.Click, SimpleButton141.Click, SimpleButton142.Click, SimpleButton143.Click, SimpleButton144.Click, _
        SimpleButton145.Click, SimpleButton146.Click, SimpleButton147.Click, SimpleButton148.Click, SimpleButton149.Click, SimpleButton150.Click, SimpleButton151.Click, _
        SimpleButton152.Click, SimpleButton153.Click, SimpleButton154.Click, SimpleButton155.Click, SimpleButton156.Click, SimpleButton157.Click, SimpleButton158.Click, _
        SimpleButton159.Click, SimpleButton160.Click, SimpleButton161.Click, SimpleButton162.Click, SimpleButton163.Click, SimpleButton164.Click, SimpleButton165.Click, _
        SimpleButton166.Click, SimpleButton167.Click, SimpleButton168.Click, SimpleButton169.Click, SimpleButton170.Click, SimpleButton171.Click, SimpleButton172.Click, _
        SimpleButton173.Click, SimpleButton174.Click, SimpleButton175.Click, SimpleButton176.Click, SimpleButton177.Click, SimpleButton178.Click, SimpleButton179.Click, _
        SimpleButton180.Click, SimpleButton181.Click, SimpleButton182.Click, SimpleButton183.Click, SimpleButton184.Click, SimpleButton185.Click, SimpleButton186.Click, _
        SimpleButton187.Click, SimpleButton188.Click, SimpleButton189.Click, SimpleButton190.Click, SimpleButton191.Click, SimpleButton192.Click, SimpleButton193.Click, _
        SimpleButton194.Click, SimpleButton195.Click, SimpleButton196.Click, SimpleButton197.Click, SimpleButton198.Click, SimpleButton199.Click, SimpleButton200.Click, _
        SimpleButton201.Click, SimpleButton202.Click, SimpleButton203.Click, SimpleButton204.Click, SimpleButton205.Click, SimpleButton206.Click, SimpleButton207.Click, _
        SimpleButton208.Click, SimpleButton209.Click, SimpleButton210.Click, SimpleButton211.Click, SimpleButton212.Click, SimpleButton213.Click, SimpleButton214.Click, _
        SimpleButton215.Click, SimpleButton216.Click, SimpleButton217.Click, SimpleButton218.Click, SimpleButton219.Click, SimpleButton220.Click, SimpleButton221.Click, _
        SimpleButton222.Click, SimpleButton223.Click, SimpleButton224.Click, SimpleButton225.Click, SimpleButton226.Click, SimpleButton227.Click, SimpleButton228.Click, _
        SimpleButton229.Click, SimpleButton230.Click, _
        SimpleButton231.Click, SimpleButton232.Click, SimpleButton233.Click, SimpleButton234.Click, SimpleButton235.Click, SimpleButton236.Click, SimpleButton237.Click, _
        SimpleButton238.Click, SimpleButton239.Click, SimpleButton240.Click, SimpleButton241.Click, SimpleButton242.Click, SimpleButton243.Click, SimpleButton244.Click, _
        SimpleButton245.Click, SimpleButton246.Click, SimpleButton247.Click
        ' Every exception raised in the block is caught and then discarded. For example, FindForm
        ' returns Nothing when the control has not been placed on a form. The DialogResult
        ' assignment would then throw a NullReferenceException, and the click would simply end
        ' after the message with no error reported to the user or the caller.
        Try
            ' MessageBox.Show is modal and blocks this handler until the user dismisses the box.
            ' The DialogResult assignment below therefore runs only after the message has been
            ' closed, never while it is still showing.
            MessageBox.Show("Click")
            ' FindForm walks up the parent chain to the containing form. When that form was opened
            ' with ShowDialog, setting its DialogResult to OK closes it, and ShowDialog returns OK
            ' to the caller. If the form was opened with Show instead, the property is set but the
            ' form stays open.
            FindForm.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception

        End Try
    End Sub
End Class
