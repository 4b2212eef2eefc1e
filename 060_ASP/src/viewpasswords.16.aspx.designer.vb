Option Strict On
Option Explicit On

Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecentActivityPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        RecentActivityPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "RecentActivityPanel"
        Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control521()
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(openingLiteral)
        Dim activityImage As System.Web.UI.WebControls.Image = __BuildControlRecentyActivityImage()
        parser.AddParsedSubObject(activityImage)
        Dim literal522 As System.Web.UI.LiteralControl = __BuildControl__control522()
        parser.AddParsedSubObject(literal522)
        Dim clearFilterControl As System.Web.UI.WebControls.LinkButton = __BuildControlClearFilterButton()
        parser.AddParsedSubObject(clearFilterControl)
        Dim literal524 As System.Web.UI.LiteralControl = __BuildControl__control524()
        parser.AddParsedSubObject(literal524)
        Dim activityGrid As Global.Telerik.Web.UI.RadGrid = __BuildControlRadGrid2()
        parser.AddParsedSubObject(activityGrid)
        Dim literal536 As System.Web.UI.LiteralControl = __BuildControl__control536()
        parser.AddParsedSubObject(literal536)
        Dim gridActions As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGridActions3()
        parser.AddParsedSubObject(gridActions)
        Dim literal546 As System.Web.UI.LiteralControl = __BuildControl__control546()
        parser.AddParsedSubObject(literal546)
        Dim traceData(4) As Object
        traceData(0) = panel
        traceData(1) = Nothing
        traceData(2) = 125729
        traceData(3) = 4664
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control547() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "                        <!-- End of Recent Activity Grid -->" & vbCrLf &
            "                    </td>" & vbCrLf &
            "                    <!-- End of Grid Column -->" & vbCrLf &
            vbCrLf &
            "                    <!-- Beginning of Spacer Column -->" & vbCrLf &
            "                    <td>" & vbCrLf &
            "                        <img src=""/images/spacer.gif"" alt="""" style=""width: 5px;"" />" & vbCrLf &
            "                    </td>" & vbCrLf &
            "                    <!-- End of Spacer Column -->" & vbCrLf &
            "                    " & vbCrLf &
            "                    <!-- Beginning of Chart Column -->" & vbCrLf &
            "                    <td style=""vertical-align: top; text-align: center; width: 100%;"">" & vbCrLf &
            "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 130393
        traceData(3) = 578
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control548() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "                            " & vbCrLf &
            "                            <h3 style=""padding-top: 11px;""></h3>" & vbCrLf &
            "                            <div class=""chart-wrapper"">" & vbCrLf &
            "                                <div id=""password-strength-chart""></div>" & vbCrLf &
            "                                <div id=""blank-strength-chart"" style=""display: none;"">" & vbCrLf &
            "                                    <h3 class=""home"" style=""padding-top: 14px; font-size: 18px;"">Password Strength Summary</h3>" & vbCrLf &
            "                                    <br />" & vbCrLf &
            "                                    No data to display" & vbCrLf &
            "                                    <br /><br /><br />" & vbCrLf &
            vbCrLf &
            "                                </div>" & vbCrLf &
            "                            </div>" & vbCrLf &
            vbCrLf &
            "                            <div class=""chart-wrapper"">" & vbCrLf &
            "                                <div id=""top-activity-chart""></div>" & vbCrLf &
            "                                <div id=""blank-activity-chart"" style=""display: none;"">" & vbCrLf &
            "                                    <h3 class=""home"" style=""padding-top: 14px; font-size: 18px;"">Most Active Users (past 30 days)</h3>" & vbCrLf &
            "                                    <br />" & vbCrLf &
            "                                    No data to display" & vbCrLf &
            "                                    <br /><br /><br />" & vbCrLf &
            "                                </div>" & vbCrLf &
            "                            </div>" & vbCrLf &
            "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 131077
        traceData(3) = 1288
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlChartPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        ChartPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "ChartPanel"
        DirectCast(panel, System.Web.UI.IAttributeAccessor).SetAttribute("Scrolling", "None")
        panel.EnableViewState = False
        panel.Width = New System.Web.UI.WebControls.Unit(350.0, System.Web.UI.WebControls.UnitType.Pixel)
        Dim chartsLiteral As System.Web.UI.LiteralControl = __BuildControl__control548()
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(chartsLiteral)
        Dim traceData(4) As Object
        traceData(0) = panel
        traceData(1) = Nothing
        traceData(2) = 130971
        traceData(3) = 1417
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control549() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "                        " & vbCrLf &
            "                    </td>" & vbCrLf &
            "                    <!-- End of Chart Column -->" & vbCrLf &
            "                </tr>" & vbCrLf &
            "            </table>" & vbCrLf &
            "        </div>" & vbCrLf &
            "        </div>" & vbCrLf &
            "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132388
        traceData(3) = 190
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        panel.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        panel.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        panel.CssClass = "mainPanel"
        DirectCast(panel, System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        Dim literal125 As System.Web.UI.LiteralControl = __BuildControl__control125()
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(literal125)
        Dim comboControl As Global.Telerik.Web.UI.RadComboBox = __BuildControlRadComboBox1()
        parser.AddParsedSubObject(comboControl)
        Dim literal126 As System.Web.UI.LiteralControl = __BuildControl__control126()
        parser.AddParsedSubObject(literal126)
        Dim searchControl As System.Web.UI.WebControls.ImageButton = __BuildControlSearchButton()
        parser.AddParsedSubObject(searchControl)
        Dim literal127 As System.Web.UI.LiteralControl = __BuildControl__control127()
        parser.AddParsedSubObject(literal127)
        Dim generateControl As System.Web.UI.WebControls.ImageButton = __BuildControlGeneratePasswordButton()
        parser.AddParsedSubObject(generateControl)
        Dim literal128 As System.Web.UI.LiteralControl = __BuildControl__control128()
        parser.AddParsedSubObject(literal128)
        Dim eraseControl As System.Web.UI.WebControls.ImageButton = __BuildControlEraseButton()
        parser.AddParsedSubObject(eraseControl)
        Dim literal129 As System.Web.UI.LiteralControl = __BuildControl__control129()
        parser.AddParsedSubObject(literal129)
        Dim screenOptionsControl As System.Web.UI.WebControls.ImageButton = __BuildControlScreenOptionsButton()
        parser.AddParsedSubObject(screenOptionsControl)
        Dim literal130 As System.Web.UI.LiteralControl = __BuildControl__control130()
        parser.AddParsedSubObject(literal130)
        Dim codeBlock4 As Global.Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlock4()
        parser.AddParsedSubObject(codeBlock4)
        Dim literal131 As System.Web.UI.LiteralControl = __BuildControl__control131()
        parser.AddParsedSubObject(literal131)
        Dim policyLabel As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlUserAccountPolicyLabel()
        parser.AddParsedSubObject(policyLabel)
        Dim literal134 As System.Web.UI.LiteralControl = __BuildControl__control134()
        parser.AddParsedSubObject(literal134)
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = __BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        Dim literal141 As System.Web.UI.LiteralControl = __BuildControl__control141()
        parser.AddParsedSubObject(literal141)
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = __BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        Dim literal198 As System.Web.UI.LiteralControl = __BuildControl__control198()
        parser.AddParsedSubObject(literal198)
        Dim cancelControl As System.Web.UI.WebControls.LinkButton = __BuildControlCancelSaveOptionsButton()
        parser.AddParsedSubObject(cancelControl)
        Dim literal200 As System.Web.UI.LiteralControl = __BuildControl__control200()
        parser.AddParsedSubObject(literal200)
        Dim saveControl As System.Web.UI.WebControls.LinkButton = __BuildControlSaveOptionsButton()
        parser.AddParsedSubObject(saveControl)
        Dim literal202 As System.Web.UI.LiteralControl = __BuildControl__control202()
        parser.AddParsedSubObject(literal202)
        Dim codeBlock3 As Global.Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlock3()
        parser.AddParsedSubObject(codeBlock3)
        Dim literal203 As System.Web.UI.LiteralControl = __BuildControl__control203()
        parser.AddParsedSubObject(literal203)
        Dim codeBlock2 As Global.Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock2)
        Dim literal224 As System.Web.UI.LiteralControl = __BuildControl__control224()
        parser.AddParsedSubObject(literal224)
        Dim toolbarPanel2 As Global.Telerik.Web.UI.RadAjaxPanel = __BuildControlActionsToolbarPanel2()
        parser.AddParsedSubObject(toolbarPanel2)
        Dim literal268 As System.Web.UI.LiteralControl = __BuildControl__control268()
        parser.AddParsedSubObject(literal268)
        Dim passwordsPanelControl As Global.Telerik.Web.UI.RadAjaxPanel = __BuildControlPasswordsPanel()
        parser.AddParsedSubObject(passwordsPanelControl)
        Dim literal476 As System.Web.UI.LiteralControl = __BuildControl__control476()
        parser.AddParsedSubObject(literal476)
        Dim toolbarPanel As Global.Telerik.Web.UI.RadAjaxPanel = __BuildControlActionsToolbarPanel()
        parser.AddParsedSubObject(toolbarPanel)
        Dim literal520 As System.Web.UI.LiteralControl = __BuildControl__control520()
        parser.AddParsedSubObject(literal520)
        Dim recentActivity As Global.Telerik.Web.UI.RadAjaxPanel = __BuildControlRecentActivityPanel()
        parser.AddParsedSubObject(recentActivity)
        Dim literal547 As System.Web.UI.LiteralControl = __BuildControl__control547()
        parser.AddParsedSubObject(literal547)
        Dim chart As Global.Telerik.Web.UI.RadAjaxPanel = __BuildControlChartPanel()
        parser.AddParsedSubObject(chart)
        Dim literal549 As System.Web.UI.LiteralControl = __BuildControl__control549()
        parser.AddParsedSubObject(literal549)
        Dim traceData(4) As Object
        traceData(0) = panel
        traceData(1) = Nothing
        traceData(2) = 37409
        traceData(3) = 95192
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control550() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "<script>" & vbCrLf &
            vbCrLf &
            "    function createCharts() {" & vbCrLf &
            vbCrLf &
            "        var sharedDataSource1 = new kendo.data.DataSource({" & vbCrLf &
            "            transport: {" & vbCrLf &
            "                read: {" & vbCrLf &
            "                    url: ""/api/webcharts/passwordstrength/"" + PasswordListID," & vbCrLf &
            "                    dataType: ""json""" & vbCrLf &
            "                }" & vbCrLf &
            "            }" & vbCrLf &
            "        });" & vbCrLf &
            vbCrLf &
            "        var sharedDataSource2 = new kendo.data.DataSource({" & vbCrLf &
            "            transport: {" & vbCrLf &
            "                read: {" & vbCrLf &
            "                    url: ""/api/webcharts/topactivity/"" + PasswordListID," & vbCrLf &
            "                    dataType: ""json""" & vbCrLf &
            "                }" & vbCrLf &
            "            }" & vbCrLf &
            "        });" & vbCrLf &
            vbCrLf &
            "        $(""#password-strength-chart"").kendoChart({" & vbCrLf &
            "            theme: $(document).data(""kendoSkin"") || ""blueopal""," & vbCrLf &
            "            dataSource: sharedDataSource1," & vbCrLf &
            "            title: {" & vbCrLf &
            "                text: ""Password Strength Summary""," & vbCrLf &
            "                color: ""#353535""," & vbCrLf &
            "                font: ""18px Segoe UI,Tahoma,arial,sans-serif""" & vbCrLf &
            "            }," & vbCrLf &
            "            legend: {" & vbCrLf &
            "                position: ""bottom""," & vbCrLf &
            "                labels: {" & vbCrLf &
            "                    template: ""#= text # (#= value #%)""" & vbCrLf &
            "                }" & vbCrLf &
            "            }," & vbCrLf &
            "            seriesDefaults: {" & vbCrLf &
            "                labels: {" & vbCrLf &
            "                    visible: true," & vbCrLf &
            "                    format: ""{0}%""" & vbCrLf &
            "                }" & vbCrLf &
            "            }," & vbCrLf &
            "            series: [{" & vbCrLf &
            "                type: ""pie""," & vbCrLf &
            "                field: ""Value""," & vbCrLf &
            "                categoryField: ""StrengthType""" & vbCrLf &
            "            }]," & vbCrLf &
            "            tooltip: {" & vbCrLf &
            "                visible: true," & vbCrLf &
            "                template: ""${ category } - ${ value }%""" & vbCrLf &
            "            }," & vbCrLf &
            "            dataBound: function (e) {" & vbCrLf &
            "                if (this.dataSource.data().length == 0) {" & vbCrLf &
            "                    //Show the div message if there is no data for the chart, and hide the KendoUI chart - otherwise the height of the chart will still display" & vbCrLf &
            "                    document.getElementById('password-strength-chart').style.display = 'none';" & vbCrLf &
            "                    document.getElementById('blank-strength-chart').style.display = 'block';" & vbCrLf &
            "                }" & vbCrLf &
            "            }" & vbCrLf &
            "        });" & vbCrLf &
            vbCrLf &
            "        $(""#top-activity-chart"").kendoChart({" & vbCrLf &
            "            theme: $(document).data(""kendoSkin"") || ""blueopal""," & vbCrLf &
            "            dataSource: sharedDataSource2," & vbCrLf &
            "            title: {" & vbCrLf &
            "                text: ""Most Active Users (past 30 days)""," & vbCrLf &
            "                color: ""#353535""," & vbCrLf &
            "                font: ""18px Segoe UI,Tahoma,arial,sans-serif""" & vbCrLf &
            "            }," & vbCrLf &
            "            legend: {" & vbCrLf &
            "                position: ""bottom""," & vbCrLf &
            "                labels: {" & vbCrLf &
            "                    template: ""#= text # (#= value #)""" & vbCrLf &
            "                }" & vbCrLf &
            "            }," & vbCrLf &
            "            seriesDefaults: {" & vbCrLf &
            "                labels: {" & vbCrLf &
            "                    visible: true," & vbCrLf &
            "                    format: ""{0}""" & vbCrLf &
            "                }" & vbCrLf &
            "            }," & vbCrLf &
            "            series: [{" & vbCrLf &
            "                type: ""pie""," & vbCrLf &
            "                field: ""Value""," & vbCrLf &
            "                categoryField: ""FirstName""" & vbCrLf &
            "            }]," & vbCrLf &
            "            tooltip: {" & vbCrLf &
            "                visible: true," & vbCrLf &
            "                template: ""#=dataItem.Value# audit events by #=dataItem.FirstName# #=dataItem.Surname# (#=dataItem.UserID#)""" & vbCrLf &
            "            }," & vbCrLf &
            "            dataBound: function(e) {" & vbCrLf &
            "                if (this.dataSource.data().length == 0) {" & vbCrLf &
            "                    //Show the div message if there is no data for the chart, and hide the KendoUI chart - otherwise the height of the chart will still display" & vbCrLf &
            "                    document.getElementById('top-activity-chart').style.display = 'none';" & vbCrLf &
            "                    document.getElementById('blank-activity-chart').style.display = 'block';" & vbCrLf &
            "                }" & vbCrLf &
            "            }" & vbCrLf &
            "        });" & vbCrLf &
            "    }" & vbCrLf &
            "</script>" & vbCrLf &
            vbCrLf &
            "         <!-- Beginning Hidden Fields -->" & vbCrLf &
            vbCrLf &
            "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 132601
        traceData(3) = 3673
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        UserName_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "UserName_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 136274
        traceData(3) = 69
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control551() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 136343
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        Description_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "Description_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 136353
        traceData(3) = 72
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control552() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 136425
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        GenericField1_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField1_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 136435
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control553() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 136509
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        GenericField2_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField2_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 136519
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control554() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 136593
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        GenericField3_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField3_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 136603
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control555() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 136677
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        GenericField4_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField4_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 136687
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control556() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 136761
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        GenericField5_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField5_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 136771
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control557() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 136845
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        GenericField6_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField6_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 136855
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control558() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 136929
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        GenericField7_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField7_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 136939
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control559() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 137013
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        GenericField8_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField8_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 137023
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control560() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 137097
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Visible() As System.Web.UI.WebControls.CheckBox
        Dim box As New System.Web.UI.WebControls.CheckBox()
        GenericField9_Visible = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "GenericField9_Visible"
        box.Visible = False
        Dim traceData(4) As Object
        traceData(0) = box
        traceData(1) = Nothing
        traceData(2) = 137107
        traceData(3) = 74
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return box
    End Function

End Class
End Namespace
