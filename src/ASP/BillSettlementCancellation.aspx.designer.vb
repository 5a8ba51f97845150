Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class insurance_billsettlementcancellation_aspx
        Inherits Global.Insurance_BillSettlementCancellation
        Implements Global.System.Web.SessionState.IRequiresSessionState

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Insurance/BillSettlementCancellation.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/Insurance/BillSettlementCancellation.aspx"
                dependencies(1) = "~/Insurance/BillSettlementCancellation.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidMarking() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidMarking = __ctrl
            __ctrl.ID = "hidMarking"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 2px")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidRowid() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidRowid = __ctrl
            __ctrl.ID = "hidRowid"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 2px")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidRcnsl() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidRcnsl = __ctrl
            __ctrl.ID = "hidRcnsl"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 2px")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidModSlno() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidModSlno = __ctrl
            __ctrl.ID = "hidModSlno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 2px")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidModule() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidModule = __ctrl
            __ctrl.ID = "hidModule"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 2px")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidTotamount() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidTotamount = __ctrl
            __ctrl.ID = "hidTotamount"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 2px")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidRccSlno() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidRccSlno = __ctrl
            __ctrl.ID = "hidRccSlno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 2px")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidSelect() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidSelect = __ctrl
            __ctrl.ID = "hidSelect"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 2px")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidConfirm() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidConfirm = __ctrl
            __ctrl.ID = "hidConfirm"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 2px")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdndecimal() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdndecimal = __ctrl
            __ctrl.ID = "hdndecimal"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 2px")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As ScriptManager
            Dim __ctrl As ScriptManager = New ScriptManager()
            Me.ScriptManager1 = __ctrl
            __ctrl.ID = "ScriptManager1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCallingPageDivs() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("iframe")
            Me.CallingPageDivs = __ctrl
            __ctrl.ID = "CallingPageDivs"
            __ctrl.ClientIDMode = ClientIDMode.Static
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none; width: 700px; height: 700px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCallingPageDivd() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("iframe")
            Me.CallingPageDivd = __ctrl
            __ctrl.ID = "CallingPageDivd"
            __ctrl.ClientIDMode = ClientIDMode.Static
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none; width: 1269px; height: 509px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""divLoadStatus"">" & vbCrLf & "                        Processing.. Please Wait..." & vbCrLf & "                    </div>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdateProgress1() As UpdateProgress
            Dim __ctrl As UpdateProgress = New UpdateProgress()
            Me.UpdateProgress1 = __ctrl
            __ctrl.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control2))
            __ctrl.ID = "UpdateProgress1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnInsSlNo() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnInsSlNo = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnInsSlNo"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtFromdate() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.txtFromdate = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtFromdate"
            __ctrl.Width = New Unit(90.0R, UnitType.Percentage)
            __ctrl.TabIndex = 1S
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtTodate() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.txtTodate = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtTodate"
            __ctrl.Width = New Unit(90.0R, UnitType.Percentage)
            __ctrl.TabIndex = 2S
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtCustomer() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.txtCustomer = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtCustomer"
            __ctrl.Width = New Unit(90.0R, UnitType.Percentage)
            __ctrl.TabIndex = 3S
            CType(__ctrl, IAttributeAccessor).SetAttribute("pasteable", "")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnCustmer() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnCustmer = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnCustmer"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtBatchNo() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.txtBatchNo = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtBatchNo"
            __ctrl.Width = New Unit(90.0R, UnitType.Percentage)
            __ctrl.TabIndex = 4S
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return blockSpecialChar(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("pasteable", "")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtInvoice() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.txtInvoice = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtInvoice"
            __ctrl.TabIndex = 5S
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return blockSpecialChar(event);")
            __ctrl.CssClass = "Textbox"
            __ctrl.Width = New Unit(85.0R, UnitType.Percentage)
            CType(__ctrl, IAttributeAccessor).SetAttribute("pasteable", "")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnSave() As Button
            Dim __ctrl As Button = New Button()
            Me.btnSave = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btnSave"
            __ctrl.TabIndex = 6S
            __ctrl.AccessKey = "R"
            __ctrl.CssClass = "NewButton"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width:100px;height:30px;margin-right:3px;")
            __ctrl.Text = "Search[Alt+R]"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnClear() As Button
            Dim __ctrl As Button = New Button()
            Me.btnClear = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btnClear"
            __ctrl.TabIndex = 7S
            __ctrl.AccessKey = "C"
            __ctrl.CssClass = "NewButton"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width:100px;height:30px;")
            __ctrl.Text = "Clear[Alt+C]"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As Control)
            Dim __ctrl1, __ctrl2, __ctrl3 As TextBox
            Dim __ctrl4 As HtmlInputHidden
            Dim __ctrl5, __ctrl6 As TextBox
            Dim __ctrl7, __ctrl8 As Button
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 447, True))
            __ctrl1 = Me.__BuildControltxtFromdate()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    To" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                      "))
            __ctrl2 = Me.__BuildControltxtTodate()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(447, 266, True))
            __ctrl3 = Me.__BuildControltxtCustomer()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            __ctrl4 = Me.__BuildControlhdnCustmer()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    Receipt#" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                      "))
            __ctrl5 = Me.__BuildControltxtBatchNo()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                              Bill#" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
            __ctrl6 = Me.__BuildControltxtInvoice()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                      "))
            __ctrl7 = Me.__BuildControlbtnSave()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                     "))
            __ctrl8 = Me.__BuildControlbtnClear()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(713, 660, True))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel1() As UpdatePanel
            Dim __ctrl As UpdatePanel = New UpdatePanel()
            Me.UpdatePanel1 = __ctrl
            __ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control3))
            __ctrl.ID = "UpdatePanel1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1373, 1925, True))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                        <body>" & vbCrLf & "                        <tr onclick=""PopupDetails(this);"" >" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
            __ctrl.SetStaticString(2, vbCrLf & "                                ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control7
            Return __ctrl
        End Function

        Public Sub __DataBind__control7(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.ItemIndex + 1, CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(container.DataItem("Rc_No"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            __ctrl.TemplateControl = Me
            __ctrl.ID = "hidReqNo"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control8
            Return __ctrl
        End Function

        Public Sub __DataBinding__control8(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("Rcc_slNo"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                               " & vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                              " & vbCrLf & "                            ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control9
            Return __ctrl
        End Function

        Public Sub __DataBind__control9(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.DataItem("Rcd_Date"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            __ctrl.TemplateControl = Me
            __ctrl.ID = "Hidden1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control10
            Return __ctrl
        End Function

        Public Sub __DataBinding__control10(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(IIf(Me.Eval("bilno").ToString() = "", 0, Me.Eval("bilno")), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(8, 7)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""white-space:initial;"">" & vbCrLf & "                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
            __ctrl.SetStaticString(2, vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
            __ctrl.SetStaticString(3, vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""text-align :right ; "" >" & vbCrLf & "                                ")
            __ctrl.SetStaticString(4, vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""text-align :right; "" >" & vbCrLf & "                                ")
            __ctrl.SetStaticString(5, vbCrLf & "                            </td>" & vbCrLf & "                             <td style=""text-align :right;"">" & vbCrLf & "                                ")
            __ctrl.SetStaticString(6, vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""text-align :right;"" >" & vbCrLf & "                                ")
            __ctrl.SetStaticString(7, vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                          </body>" & vbCrLf & "                    ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control11
            Return __ctrl
        End Function

        Public Sub __DataBind__control11(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.DataItem("Customer"), CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(container.DataItem("Rcc_Chqddno"), CultureInfo.CurrentCulture))
            target.SetDataBoundString(2, Convert.ToString(container.DataItem("RCC_NEFTREFNO"), CultureInfo.CurrentCulture))
            target.SetDataBoundString(3, Convert.ToString(FormatNumber(container.DataItem("Amount"), CInt(hdndecimal.Value)), CultureInfo.CurrentCulture))
            target.SetDataBoundString(4, Convert.ToString(FormatNumber(container.DataItem("CollectedAmt"), CInt(hdndecimal.Value)), CultureInfo.CurrentCulture))
            target.SetDataBoundString(5, Convert.ToString(FormatNumber(container.DataItem("Balance"), CInt(hdndecimal.Value)), CultureInfo.CurrentCulture))
            target.SetDataBoundString(6, Convert.ToString(FormatNumber(container.DataItem("ExtraAmt"), CInt(hdndecimal.Value)), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Control)
            Dim __ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control7()
            Dim __ctrl2 As HtmlInputHidden
            Dim __ctrl3 As DataBoundLiteralControl
            Dim __ctrl4 As HtmlInputHidden
            Dim __ctrl5 As DataBoundLiteralControl
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControl__control8()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control9()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControl__control10()
            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControl__control11()
            __parser.AddParsedSubObject(__ctrl5)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </table>" & vbCrLf & "                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControldgLIBatch() As Repeater
            Dim __ctrl As Repeater = New Repeater()
            Me.dgLIBatch = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control5))
            __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control6))
            __ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control12))
            __ctrl.ID = "dgLIBatch"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDivNoContent() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.DivNoContent = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "DivNoContent"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 190px; top: 100px; left: -20px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Control)
            Dim __ctrl1 As Repeater
            Dim __ctrl2 As HtmlGenericControl
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl("             " & vbCrLf & "                  " & vbCrLf & "                    "))
            __ctrl1 = Me.__BuildControldgLIBatch()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                     "))
            __ctrl2 = Me.__BuildControlDivNoContent()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel2() As UpdatePanel
            Dim __ctrl As UpdatePanel = New UpdatePanel()
            Me.UpdatePanel2 = __ctrl
            __ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control4))
            __ctrl.ID = "UpdatePanel2"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControldivListInvoice() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divListInvoice = __ctrl
            __ctrl.ID = "divListInvoice"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "LGBorder")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "color: Black; width: 100%; padding: 5px;overflow :hidden;box-sizing:border-box;margin-top:4px; ")
            Dim __ctrl1 As UpdatePanel
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "       " & vbCrLf & "            "))
            __ctrl1 = Me.__BuildControlUpdatePanel2()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("  " & vbCrLf & "        " & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "        "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDiv_Table_Detl() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.Div_Table_Detl = __ctrl
            __ctrl.ID = "Div_Table_Detl"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;padding:2px!important; width: 100%; height: 100%; overflow: hidden;")
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <iframe id=""LoadChild"" style=""width: 100%; height: 100%; overflow: hidden; border: none;""></iframe>" & vbCrLf & "        "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDailyVisitEntry() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            Me.DailyVisitEntry = __ctrl
            __ctrl.ID = "DailyVisitEntry"
            __ctrl.Method = "get"
            Dim __ctrl1, __ctrl10 As HtmlInputHidden
            Dim __ctrl11 As ScriptManager
            Dim __ctrl12, __ctrl13 As HtmlGenericControl
            Dim __ctrl14 As UpdateProgress
            Dim __ctrl15 As HtmlInputHidden
            Dim __ctrl16 As UpdatePanel
            Dim __ctrl17, __ctrl18 As HtmlGenericControl
            Dim __ctrl2, __ctrl3, __ctrl4, __ctrl5, __ctrl6, __ctrl7, __ctrl8, __ctrl9 As HtmlInputHidden
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl1 = Me.__BuildControlhidMarking()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl2 = Me.__BuildControlhidRowid()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl3 = Me.__BuildControlhidRcnsl()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl4 = Me.__BuildControlhidModSlno()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl5 = Me.__BuildControlhidModule()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl6 = Me.__BuildControlhidTotamount()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl7 = Me.__BuildControlhidRccSlno()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl8 = Me.__BuildControlhidSelect()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl9 = Me.__BuildControlhidConfirm()
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl10 = Me.__BuildControlhdndecimal()
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl11 = Me.__BuildControlScriptManager1()
            __parser.AddParsedSubObject(__ctrl11)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "        "))
            __ctrl12 = Me.__BuildControlCallingPageDivs()
            __parser.AddParsedSubObject(__ctrl12)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl13 = Me.__BuildControlCallingPageDivd()
            __parser.AddParsedSubObject(__ctrl13)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "          "))
            __ctrl14 = Me.__BuildControlUpdateProgress1()
            __parser.AddParsedSubObject(__ctrl14)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3298, 628, True))
            __ctrl15 = Me.__BuildControlhdnInsSlNo()
            __parser.AddParsedSubObject(__ctrl15)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3926, 376, True))
            __ctrl16 = Me.__BuildControlUpdatePanel1()
            __parser.AddParsedSubObject(__ctrl16)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     " & vbCrLf & "        "))
            __ctrl17 = Me.__BuildControldivListInvoice()
            __parser.AddParsedSubObject(__ctrl17)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ctrl18 = Me.__BuildControlDiv_Table_Detl()
            __parser.AddParsedSubObject(__ctrl18)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & vbCrLf & "        <div id=""divSaveMessage"" style="""">" & vbCrLf & "            Data Saved." & vbCrLf & "         Saved." & vbCrLf & "        </div>" & vbCrLf & "        <div id=""divErrorMessage"" style="""">" & vbCrLf & "        </div>" & vbCrLf & "               </div>" & vbCrLf & "        " & vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As insurance_billsettlementcancellation_aspx)
            Me.InitializeCulture()
            Dim __ctrl1 As HtmlForm
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4302, 15605, True))
            __ctrl1 = Me.__BuildControlDailyVisitEntry()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1473175759
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
