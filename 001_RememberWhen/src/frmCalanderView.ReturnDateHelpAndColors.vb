' Turns a click on a day label into a search for the memories of that day, opens the form's help
' page, and applies the shared label color to the form's controls. ReturnDate takes the day from
' the clicked label's text, the month from the name of the group box holding it and the year from
' nudYear. It writes the result to LastClicked, builds a one-day where clause with AddToWhere and
' hands it to FindMemories before setting the dialog result. SetLabelColors changes only ForeColor
' and leaves layout and data alone.
Imports RememberWhen._Public

Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves every day cell and the other labels listed. The sender arrives typed as
    ''' Object, so Text, Tag and Parent are resolved by late binding at run time rather than checked
    ''' at compile time.
    ''' </summary>
    Private Sub ReturnDate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click, Label10.Click, Label11.Click, Label12.Click, Label13.Click, Label14.Click, Label15.Click, Label16.Click, Label17.Click, Label18.Click, Label19.Click, Label20.Click, Label21.Click, Label22.Click, Label23.Click, Label24.Click, Label25.Click, Label26.Click, Label27.Click, Label28.Click, Label29.Click, Label30.Click, Label31.Click, Label32.Click, Label33.Click, Label34.Click, Label35.Click, Label36.Click, Label37.Click, Label38.Click, Label39.Click, Label40.Click, Label41.Click, Label42.Click, Label43.Click, Label0107.Click, Label0106.Click, Label0105.Click, Label0104.Click, Label0103.Click, Label0102.Click, Label0101.Click, Label2.Click, Label3.Click, Label4.Click, Label5.Click, Label6.Click, Label7.Click, Label8.Click, Label1.Click, Label44.Click, Label45.Click, Label46.Click, Label47.Click, Label48.Click, Label49.Click, Label50.Click, Label51.Click, Label52.Click, Label53.Click, Label54.Click, Label55.Click, Label56.Click, Label57.Click, Label58.Click, Label59.Click, Label60.Click, Label61.Click, Label62.Click, Label63.Click, Label64.Click, Label65.Click, Label66.Click, Label67.Click, Label68.Click, Label69.Click, Label70.Click, Label71.Click, Label72.Click, Label73.Click, Label74.Click, Label75.Click, Label76.Click, Label77.Click, Label78.Click, Label79.Click, Label80.Click, Label81.Click, Label82.Click, Label83.Click, Label84.Click, Label85.Click, Label86.Click, Label87.Click, Label88.Click, Label89.Click, Label90.Click, Label91.Click, Label92.Click, Label93.Click, Label94.Click, Label95.Click, Label96.Click, Label97.Click, Label98.Click, Label99.Click, Label100.Click, Label101.Click, Label102.Click, Label103.Click, Label104.Click, Label105.Click, Label106.Click, Label107.Click, Label108.Click, Label109.Click, Label110.Click, Label111.Click, Label112.Click, Label113.Click, Label114.Click, Label115.Click, Label116.Click, Label117.Click, Label118.Click, Label119.Click, Label120.Click, Label121.Click, Label122.Click, Label123.Click, Label124.Click, Label125.Click, Label126.Click, Label127.Click, Label128.Click, Label129.Click, Label130.Click, Label131.Click, Label132.Click, Label133.Click, Label134.Click, Label135.Click, Label136.Click, Label137.Click, Label138.Click, Label139.Click, Label140.Click, Label141.Click, Label142.Click, Label143.Click, Label144.Click, Label145.Click, Label146.Click, Label147.Click, Label148.Click, Label149.Click, Label150.Click, Label151.Click, Label152.Click, Label153.Click, Label154.Click, Label155.Click, Label156.Click, Label157.Click, Label158.Click, Label159.Click, Label160.Click, Label161.Click, Label162.Click, Label163.Click, Label164.Click, Label165.Click, Label166.Click, Label167.Click, Label168.Click, Label169.Click, Label170.Click, Label171.Click, Label172.Click, Label173.Click, Label174.Click, Label175.Click, Label176.Click, Label177.Click, Label178.Click, Label179.Click, Label180.Click, Label181.Click, Label182.Click, Label183.Click, Label184.Click, Label185.Click, Label186.Click, Label187.Click, Label188.Click, Label189.Click, Label190.Click, Label191.Click, Label192.Click, Label193.Click, Label194.Click, Label195.Click, Label196.Click, Label197.Click, Label198.Click, Label199.Click, Label200.Click, Label201.Click, Label202.Click, Label203.Click, Label204.Click, Label205.Click, Label206.Click, Label207.Click, Label208.Click, Label209.Click, Label210.Click, Label211.Click, Label212.Click, Label213.Click, Label214.Click, Label215.Click, Label216.Click, Label217.Click, Label218.Click, Label219.Click, Label220.Click, Label221.Click, Label222.Click, Label223.Click, Label224.Click, Label225.Click, Label226.Click, Label227.Click, Label228.Click, Label229.Click, Label230.Click, Label231.Click, Label232.Click, Label233.Click, Label234.Click, Label235.Click, Label236.Click, Label237.Click, Label238.Click, Label239.Click, Label240.Click, Label241.Click, Label242.Click, Label243.Click, Label244.Click, Label245.Click, Label246.Click, Label247.Click, Label248.Click, Label249.Click, Label250.Click, Label251.Click, Label252.Click, Label253.Click, Label254.Click, Label255.Click, Label256.Click, Label257.Click, Label258.Click, Label259.Click, Label260.Click, Label261.Click, Label262.Click, Label263.Click, Label264.Click, Label265.Click, Label266.Click, Label267.Click, Label268.Click, Label269.Click, Label270.Click, Label271.Click, Label272.Click, Label273.Click, Label274.Click, Label275.Click, Label276.Click, Label277.Click, Label278.Click, Label279.Click, Label280.Click, Label281.Click, Label282.Click, Label283.Click, Label284.Click, Label285.Click, Label286.Click, Label287.Click, Label288.Click, Label289.Click, Label290.Click, Label291.Click, Label292.Click, Label293.Click, Label294.Click, Label295.Click, Label296.Click, Label297.Click, Label298.Click, Label299.Click, Label300.Click, Label301.Click, Label302.Click, Label303.Click, Label304.Click, Label305.Click, Label306.Click, Label307.Click, Label308.Click, Label309.Click, Label310.Click, Label311.Click, Label312.Click, Label313.Click, Label314.Click, Label315.Click, Label316.Click, Label317.Click, Label318.Click, Label319.Click, Label320.Click, Label321.Click, Label322.Click, Label323.Click, Label324.Click, Label325.Click, Label326.Click, Label327.Click, Label328.Click, Label329.Click, Label330.Click, Label331.Click, Label332.Click, Label333.Click, Label334.Click, Label335.Click, Label336.Click, Label337.Click, Label338.Click, Label339.Click, Label340.Click, Label341.Click, Label342.Click, Label343.Click, Label344.Click, Label345.Click, Label346.Click, Label347.Click, Label348.Click, Label349.Click, Label350.Click, Label351.Click, Label352.Click, Label353.Click, Label354.Click, Label355.Click, Label356.Click, Label357.Click, Label358.Click, Label359.Click, Label360.Click, Label361.Click, Label362.Click, Label363.Click, Label364.Click, Label365.Click, Label366.Click, Label367.Click, Label368.Click, Label369.Click, Label370.Click, Label371.Click, Label372.Click, Label373.Click, Label374.Click, Label375.Click, Label376.Click, Label377.Click, Label378.Click, Label379.Click, Label380.Click, Label381.Click, Label382.Click, Label383.Click, Label384.Click, Label385.Click, Label386.Click, Label387.Click, Label388.Click, Label389.Click, Label390.Click, Label391.Click, Label392.Click, Label393.Click, Label394.Click, Label395.Click, Label396.Click, Label397.Click, Label398.Click, Label399.Click, Label400.Click, Label401.Click, Label402.Click, Label403.Click, Label404.Click, Label405.Click, Label406.Click, Label407.Click, Label408.Click, Label409.Click, Label410.Click, Label411.Click, Label412.Click, Label413.Click, Label414.Click, Label415.Click, Label416.Click, Label417.Click, Label418.Click, Label419.Click, Label420.Click, Label421.Click, Label422.Click, Label423.Click, Label424.Click, Label425.Click, Label426.Click, Label427.Click, Label428.Click, Label429.Click, Label430.Click, Label431.Click, Label432.Click, Label433.Click, Label434.Click, Label435.Click, Label436.Click, Label437.Click, Label438.Click, Label439.Click, Label440.Click, Label441.Click, Label442.Click, Label443.Click, Label444.Click, Label445.Click, Label446.Click, Label447.Click, Label448.Click, Label449.Click, Label450.Click, Label451.Click, Label452.Click, Label453.Click, Label454.Click, Label455.Click, Label456.Click, Label457.Click, Label458.Click, Label459.Click, Label460.Click, Label461.Click, Label462.Click, Label463.Click, Label464.Click, Label465.Click, Label466.Click, Label467.Click, Label468.Click, Label469.Click, Label470.Click, Label471.Click, Label472.Click, Label473.Click, Label474.Click, Label475.Click, Label476.Click, Label477.Click, Label478.Click, Label479.Click, Label480.Click, Label481.Click, Label482.Click, Label483.Click, Label484.Click, Label485.Click, Label486.Click, Label487.Click, Label488.Click, Label489.Click, Label490.Click, Label491.Click, Label492.Click, Label493.Click, Label494.Click, Label495.Click, Label496.Click, Label497.Click, Label498.Click, Label499.Click, Label500.Click, Label501.Click, Label502.Click, Label503.Click, Label504.Click, Label505.Click, Label506.Click, Label507.Click, Label508.Click, Label509.Click, Label510.Click, Label511.Click, Label512.Click, Label513.Click, Label514.Click, Label515.Click, Label516.Click, Label517.Click, Label518.Click, Label519.Click, Label520.Click, Label521.Click, Label522.Click, Label523.Click, Label524.Click, Label525.Click, Label526.Click, Label527.Click, Label528.Click, Label529.Click, Label530.Click, Label531.Click, Label532.Click, Label533.Click, Label534.Click, Label535.Click, Label536.Click, Label537.Click, Label538.Click, Label539.Click, Label540.Click, Label541.Click, Label542.Click, Label543.Click, Label544.Click, Label545.Click, Label546.Click, Label547.Click, Label548.Click, Label549.Click, Label550.Click, Label551.Click, Label552.Click, Label553.Click, Label554.Click, Label555.Click, Label556.Click, Label557.Click, Label558.Click, Label559.Click, Label560.Click, Label561.Click, Label562.Click, Label563.Click, Label564.Click, Label565.Click, Label566.Click, Label567.Click, Label568.Click, Label569.Click, Label570.Click, Label571.Click, Label572.Click, Label573.Click, Label574.Click, Label575.Click, Label576.Click, Label577.Click, Label578.Click, Label579.Click, Label580.Click, Label581.Click

        Dim strWhere As String

        ' Only a label with both a day number in Text and a non-empty Tag counts. Any other label
        ' falls through, leaving LastClicked and DialogResult untouched, so the dialog stays open.
        If (sender.Text <> "" And sender.Tag <> "") Then

            ' The month comes from the parent group box's name, not from the label's own name, and
            ' the string is built month first, then day, then year. For example, a label reading
            ' 14 inside grpMarch with the year box at Y gives "3/14/Y". If the parent matches none
            ' of the twelve names, LastClicked keeps whatever value it had before.
            If sender.Parent.Name = "grpJanuary" Then
                LastClicked = "1/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpFebruary" Then
                LastClicked = "2/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpMarch" Then
                LastClicked = "3/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpApril" Then
                LastClicked = "4/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpMay" Then
                LastClicked = "5/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpJune" Then
                LastClicked = "6/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpJuly" Then
                LastClicked = "7/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpAugust" Then
                LastClicked = "8/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpSeptember" Then
                LastClicked = "9/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpOctober" Then
                ' Months and days are not zero-padded. A label reading 5 in grpOctober gives
                ' "10/5/" followed by the year, while a label reading 5 in grpMay gives "5/5/".
                LastClicked = "10/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpNovember" Then
                LastClicked = "11/" + sender.Text + "/" + nudYear.Value.ToString
            End If
            If sender.Parent.Name = "grpDecember" Then
                LastClicked = "12/" + sender.Text + "/" + nudYear.Value.ToString
            End If

            ' Both bounds use the same date, so the condition matches only memories whose
            ' MemoryDate equals that day. The # marks wrap the value as a date literal, and
            ' LastClicked's month-first order matches how such literals are read.
            strWhere = AddToWhere(strWhere, "MemoryDate >= #" + LastClicked + "# And MemoryDate <= #" + LastClicked + "#")

            ' FindMemories is called before DialogResult is set, so the search has already run by
            ' the time a caller waiting on the dialog sees OK.
            FindMemories(strWhere)
            ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK from
            ' that call.
            Me.DialogResult = DialogResult.OK

        End If


    End Sub

    ''' <summary>
    ''' Opens the help page through the xdg-open command. Process.Start looks that name up on the
    ''' PATH of the running system, so the command has to be available there.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        Dim sString As String

        ' The help page is expected in the application's startup folder, next to the executable.
        ' xdg-open shows it in the desktop's browser, as links in a memory open.
        sString = Application.StartupPath + "/CalendarView.html"
        ' Process.Start returns at once without waiting, so the dialog stays usable
        ' while the page is open.
        Process.Start("xdg-open", sString)


    End Sub

    ''' <summary>
    ''' Sets clrLabelFont as the foreground color of labels and buttons placed directly in Panel8
    ''' and of group boxes placed directly on the form. Controls nested deeper are not visited.
    ''' Because ForeColor is an ambient property in Windows Forms, day labels inside a group box
    ''' that set no color of their own take the group box's color.
    ''' </summary>
    Private Sub SetLabelColors()
        For Each childctl As Control In Me.Panel8.Controls
            If TypeOf childctl Is Label Then
                CType(childctl, Label).ForeColor = clrLabelFont
            End If
        Next

        ' A second pass over the same collection handles buttons. The order of the passes makes no
        ' difference, since each one touches a different control type.
        For Each childctl As Control In Me.Panel8.Controls
            If TypeOf childctl Is Button Then
                CType(childctl, Button).ForeColor = clrLabelFont
            End If
        Next

        ' Me.Controls holds only the form's top-level controls. A group box sitting inside a panel
        ' or another container is therefore not reached by this loop.
        For Each childctl As Control In Me.Controls
            If TypeOf childctl Is GroupBox Then
                CType(childctl, GroupBox).ForeColor = clrLabelFont
            End If
        Next
    End Sub
End Class
