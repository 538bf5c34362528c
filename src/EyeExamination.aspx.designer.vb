Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class emr_eyeexamination_aspx
        Inherits Global.EMR_EyeExamination

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/EMR/EyeExamination.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/EMR/EyeExamination.aspx"
                dependencies(1) = "~/EMR/EyeExamination.aspx.vb"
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
        Private Function __BuildControl__control2() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/EMRPatientRecord.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/NSStyle.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/EMRStyle.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../CSS/jquery.datetimepicker.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlTitle
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As HtmlLink = Me.__BuildControl__control2()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As HtmlLink = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As HtmlLink = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As HtmlLink = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As HtmlLink = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As HtmlTitle = Me.__BuildControl__control7()
            __parser.AddParsedSubObject(__ctrl6)
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderHead1))
            Return __ctrl
        End Function

        Private Sub __RenderHead1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            parameterContainer.Controls(0).RenderControl(__w)
            parameterContainer.Controls(1).RenderControl(__w)
            parameterContainer.Controls(2).RenderControl(__w)
            parameterContainer.Controls(3).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 0, 636, True)
            parameterContainer.Controls(4).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 636, 303, True)
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request("OPIP")))
            Me.WriteUTF8ResourceString(__w, 939, 13292, True)
            parameterContainer.Controls(5).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 14231, 1234, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As ScriptManager
            Dim __ctrl As ScriptManager = New ScriptManager()
            Me.ScriptManager1 = __ctrl
            __ctrl.ID = "ScriptManager1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnkeyvalue() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnkeyvalue = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnkeyvalue"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnChanged() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnChanged = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnChanged"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidMode() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidMode = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidMode"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnPrevEyecode() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnPrevEyecode = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnPrevEyecode"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Esophoria"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Esotropia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Exophoria"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Exotropia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Hyperphoria"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Hypertropia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Hypophoria"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Hypotropia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Ortho "
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control10()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control11()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control12()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As ListItem = Me.__BuildControl__control14()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As ListItem = Me.__BuildControl__control15()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As ListItem = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As ListItem = Me.__BuildControl__control17()
            __ctrl.Add(__ctrl8)
            Dim __ctrl9 As ListItem = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl9)
            Dim __ctrl10 As ListItem = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl10)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlcovertestR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlcovertestR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlcovertestR"
            __ctrl.Width = New Unit(35.0R, UnitType.Percentage)
            Me.__BuildControl__control9(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Esophoria"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Esotropia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Exophoria"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Exotropia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Hyperphoria"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Hypertropia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Hypophoria"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Hypotropia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Ortho "
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control21()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control22()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control23()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control24()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As ListItem = Me.__BuildControl__control25()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As ListItem = Me.__BuildControl__control26()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As ListItem = Me.__BuildControl__control27()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As ListItem = Me.__BuildControl__control28()
            __ctrl.Add(__ctrl8)
            Dim __ctrl9 As ListItem = Me.__BuildControl__control29()
            __ctrl.Add(__ctrl9)
            Dim __ctrl10 As ListItem = Me.__BuildControl__control30()
            __ctrl.Add(__ctrl10)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlcovertestL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlcovertestL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlcovertestL"
            __ctrl.Width = New Unit(35.0R, UnitType.Percentage)
            Me.__BuildControl__control20(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Abnormal"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Esophoria"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Esotropia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Exotripia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Normal"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Full"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control32()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control33()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control34()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control35()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As ListItem = Me.__BuildControl__control36()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As ListItem = Me.__BuildControl__control37()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As ListItem = Me.__BuildControl__control38()
            __ctrl.Add(__ctrl7)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlocularmoveR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlocularmoveR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlocularmoveR"
            __ctrl.Width = New Unit(35.0R, UnitType.Percentage)
            Me.__BuildControl__control31(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Abnormal"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Esophoria"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Esotropia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Exotripia"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Normal"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Full"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control40()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control41()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control42()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control43()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As ListItem = Me.__BuildControl__control44()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As ListItem = Me.__BuildControl__control45()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As ListItem = Me.__BuildControl__control46()
            __ctrl.Add(__ctrl7)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlocularmoveL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlocularmoveL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlocularmoveL"
            __ctrl.Width = New Unit(35.0R, UnitType.Percentage)
            Me.__BuildControl__control39(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "RTL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "NOT RTL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "RAPD"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Dialated"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Miotic"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control47(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control48()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control49()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control50()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control51()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As ListItem = Me.__BuildControl__control52()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As ListItem = Me.__BuildControl__control53()
            __ctrl.Add(__ctrl6)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlpupilReactionR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlpupilReactionR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlpupilReactionR"
            __ctrl.Width = New Unit(35.0R, UnitType.Percentage)
            Me.__BuildControl__control47(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "RTL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "NOT RTL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "RAPD"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Dialated"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control60() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Text = "Miotic"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control54(ByVal __ctrl As ListItemCollection)
            Dim __ctrl1 As ListItem = Me.__BuildControl__control55()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control56()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control57()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control58()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As ListItem = Me.__BuildControl__control59()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As ListItem = Me.__BuildControl__control60()
            __ctrl.Add(__ctrl6)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlpupilreactionL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlpupilreactionL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlpupilreactionL"
            __ctrl.Width = New Unit(35.0R, UnitType.Percentage)
            Me.__BuildControl__control54(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtarmSphR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtarmSphR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtarmSphR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtcylarmR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtcylarmR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtcylarmR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaxisarmR() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtaxisarmR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtaxisarmR"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:55%;")
            __ctrl.ID = "txtaxisarmR"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtspharmL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtspharmL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtspharmL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtcylarmL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtcylarmL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtcylarmL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaxisarmL() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtaxisarmL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtaxisarmL"
            __ctrl.ID = "txtaxisarmL"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 55%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtRetinoRV() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtRetinoRV = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtRetinoRV"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtRetinoLV() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtRetinoLV = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtRetinoLV"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtRetinoRH() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtRetinoRH = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtRetinoRH"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtRetinoLH() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtRetinoLH = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtRetinoLH"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtNCTR() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtNCTR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtcylpowerR15"
            __ctrl.ID = "txtNCTR"
            __ctrl.MaxLength = 5
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "iop1")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right:3px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlNCTR() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.ddlNCTR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "ddlNCTR"
            __ctrl.ID = "ddlNCTR"
            __ctrl.MaxLength = 5
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "iop")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtNCTL() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtNCTL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtcylpowerR16"
            __ctrl.ID = "txtNCTL"
            __ctrl.MaxLength = 5
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "iop1")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right:3px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlNCTL() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.ddlNCTL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "ddlNCTL"
            __ctrl.ID = "ddlNCTL"
            __ctrl.MaxLength = 5
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "iop")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtsphPowerR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtsphPowerR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtsphPowerR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtcylpowerR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtcylpowerR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtcylpowerR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaxispowerR() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtaxispowerR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtaxispowerR"
            __ctrl.ID = "txtaxispowerR"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionpowerR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionpowerR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionpowerR"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtaddPGPR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtaddPGPR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtaddPGPR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddladdPGPR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddladdPGPR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdPGPR"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtsphpowerL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtsphpowerL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtsphpowerL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtcylpowerL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtcylpowerL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtcylpowerL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaxispowerL() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtaxispowerL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtaxispowerL"
            __ctrl.ID = "txtaxispowerL"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionpowerL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionpowerL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionpowerL"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtaddPGPL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtaddPGPL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtaddPGPL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddladdPGPL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddladdPGPL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdPGPL"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtATR() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtATR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtcylpowerR19"
            __ctrl.ID = "txtATR"
            __ctrl.MaxLength = 5
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("min", "-5")
            CType(__ctrl, IAttributeAccessor).SetAttribute("max", "5")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "iop1")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right:3px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlATR() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.ddlATR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "ddlATR"
            __ctrl.ID = "ddlATR"
            __ctrl.MaxLength = 5
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "iop")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtATL() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtATL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtcylpowerR20"
            __ctrl.ID = "txtATL"
            __ctrl.MaxLength = 5
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("min", "-5")
            CType(__ctrl, IAttributeAccessor).SetAttribute("max", "5")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "iop1")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right:3px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlATL() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.ddlATL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "ddlATL"
            __ctrl.ID = "ddlATL"
            __ctrl.MaxLength = 5
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "iop")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtsphAccR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtsphAccR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtsphAccR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtcylAccR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtcylAccR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtcylAccR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaxisSCR() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtaxisSCR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtaxispowerR0"
            __ctrl.ID = "txtaxisSCR"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionSCR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionSCR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionSCR"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtaddAccR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtaddAccR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtaddAccR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddladdSCR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddladdSCR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdSCR"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtsphAccL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtsphAccL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtsphAccL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtcylAccL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtcylAccL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtcylAccL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaxisSCL() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtaxisSCL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtaxispowerL0"
            __ctrl.ID = "txtaxisSCL"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionSCL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionSCL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionSCL"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtaddAccL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtaddAccL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtaddAccL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddladdSCL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddladdSCL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdSCL"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionunaidedsphR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionunaidedsphR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedsphR"
            __ctrl.AutoPostBack = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionunaidedcylR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionunaidedcylR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedcylR"
            __ctrl.AutoPostBack = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionunaidedPHR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionunaidedPHR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedPHR"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownuav drp")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionunaidedsphL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionunaidedsphL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedsphL"
            __ctrl.AutoPostBack = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionunaidedcylL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionunaidedcylL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedcylL"
            __ctrl.AutoPostBack = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionunaidedPHL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionunaidedPHL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedPHL"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownuav")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtsphSCR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtsphSCR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtsphSCR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtcylSCR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtcylSCR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtcylSCR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaxisPmtR() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtaxisPmtR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtaxispowerR1"
            __ctrl.ID = "txtaxisPmtR"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionPmtR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionPmtR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionPmtR"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtaddSCR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtaddSCR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtaddSCR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddladdPMTR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddladdPMTR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdPMTR"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtsphSCL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtsphSCL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtsphSCL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtcylSCL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtcylSCL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtcylSCL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaxisPmtL() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtaxisPmtL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtaxispowerL1"
            __ctrl.ID = "txtaxisPmtL"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionPmtL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionPmtL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionPmtL"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtaddSCL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtaddSCL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtaddSCL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddladdPMTL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddladdPMTL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdPMTL"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtdrugfordilation() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtdrugfordilation = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtdrugfordilation"
            __ctrl.ID = "txtdrugfordilation"
            __ctrl.MaxLength = 15
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtpgduration() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtpgduration = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtcylpowerR6"
            __ctrl.ID = "txtpgduration"
            __ctrl.MaxLength = 5
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "")
            CType(__ctrl, IAttributeAccessor).SetAttribute("min", "-5")
            CType(__ctrl, IAttributeAccessor).SetAttribute("max", "5")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "0"
            __ctrl.Selected = True
            __ctrl.Text = "select"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control62() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "1"
            __ctrl.Text = "Hour(s)"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "2"
            __ctrl.Text = "Day(s)"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control64() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "3"
            __ctrl.Text = "Week(s)"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "4"
            __ctrl.Text = "Month(s)"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control66() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "5"
            __ctrl.Text = "Year(s)"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlPgduration() As HtmlSelect
            Dim __ctrl As HtmlSelect = New HtmlSelect()
            Me.ddlPgduration = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "ddlPgduration"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            __ctrl.Name = "D1"
            Dim __ctrl1 As ListItem = Me.__BuildControl__control61()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As ListItem = Me.__BuildControl__control62()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As ListItem = Me.__BuildControl__control63()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As ListItem = Me.__BuildControl__control64()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As ListItem = Me.__BuildControl__control65()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As ListItem = Me.__BuildControl__control66()
            __parser.AddParsedSubObject(__ctrl6)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtsphPmtR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtsphPmtR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtsphPmtR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtcylPmtR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtcylPmtR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtcylPmtR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaxisAccR() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtaxisAccR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtaxispowerR2"
            __ctrl.ID = "txtaxisAccR"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionAccR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionAccR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionAccR"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtaddPMTR() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtaddPMTR = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtaddPMTR"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddladdAccR() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddladdAccR = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdAccR"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtsphPmtL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtsphPmtL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtsphPmtL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtcylPmtL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtcylPmtL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtcylPmtL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaxisAccL() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtaxisAccL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtaxispowerL2"
            __ctrl.ID = "txtaxisAccL"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:80%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddlvisionAccL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddlvisionAccL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionAccL"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdntxtaddPMTL() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdntxtaddPMTL = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdntxtaddPMTL"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlddladdAccL() As DropDownList
            Dim __ctrl As DropDownList = New DropDownList()
            Me.ddladdAccL = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdAccL"
            __ctrl.AutoPostBack = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtservice() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtservice = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.Name = "txtservice"
            __ctrl.ID = "txtservice"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:85%;")
            __ctrl.MaxLength = 50
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtadvice() As HtmlTextArea
            Dim __ctrl As HtmlTextArea = New HtmlTextArea()
            Me.txtadvice = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "txtadvice"
            __ctrl.Cols = 20
            CType(__ctrl, IAttributeAccessor).SetAttribute("maxlength", "500")
            __ctrl.Name = "txtadvice"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; margin-top: 3px;")
            __ctrl.Rows = 1
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""MedTable"" class=""InnTable"" style=""padding: 1px;"">" & vbCrLf & "         "))
            Dim __ctrl1 As HtmlInputHidden = Me.__BuildControlhdnkeyvalue()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim __ctrl2 As HtmlInputHidden = Me.__BuildControlhdnChanged()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim __ctrl3 As HtmlInputHidden = Me.__BuildControlhidMode()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim __ctrl4 As HtmlInputHidden = Me.__BuildControlhdnPrevEyecode()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <table class=""HundredPerW"" width=""100%"">" & vbCrLf & "                <tr>" & vbCrLf & "                      <td class=""style4"" style=""height: 40px; width:33%;"">" & vbCrLf & "                        Cover Test : "))
            Dim __ctrl5 As DropDownList = Me.__BuildControlddlcovertestR()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                         "))
            Dim __ctrl6 As DropDownList = Me.__BuildControlddlcovertestL()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        " & vbCrLf & "                        </td>" & vbCrLf & "                    <td class=""style4"" style=""height: 40px; width:33%;"">" & vbCrLf & "                        Ocular Movements:" & vbCrLf & "                        "))
            Dim __ctrl7 As DropDownList = Me.__BuildControlddlocularmoveR()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim __ctrl8 As DropDownList = Me.__BuildControlddlocularmoveL()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    <td class=""style4"" style=""height: 40px; width:33%;"">" & vbCrLf & "                        Pupillary Reaction:"))
            Dim __ctrl9 As DropDownList = Me.__BuildControlddlpupilReactionR()
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim __ctrl10 As DropDownList = Me.__BuildControlddlpupilreactionL()
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15465, 1476, True))
            Dim __ctrl11 As HtmlInputHidden = Me.__BuildControlhdntxtarmSphR()
            __parser.AddParsedSubObject(__ctrl11)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16941, 293, True))
            Dim __ctrl12 As HtmlInputHidden = Me.__BuildControlhdntxtcylarmR()
            __parser.AddParsedSubObject(__ctrl12)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                     </td>" & vbCrLf & "                                <td align=""center"" class=""style1"" style=""width:30%;"" >" & vbCrLf & "                                    "))
            Dim __ctrl13 As HtmlInputText = Me.__BuildControltxtaxisarmR()
            __parser.AddParsedSubObject(__ctrl13)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17234, 510, True))
            Dim __ctrl14 As HtmlInputHidden = Me.__BuildControlhdntxtspharmL()
            __parser.AddParsedSubObject(__ctrl14)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17744, 294, True))
            Dim __ctrl15 As HtmlInputHidden = Me.__BuildControlhdntxtcylarmL()
            __parser.AddParsedSubObject(__ctrl15)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td align=""center"" class=""style2"" style=""width:30%;"" >" & vbCrLf & "                                "))
            Dim __ctrl16 As HtmlInputText = Me.__BuildControltxtaxisarmL()
            __parser.AddParsedSubObject(__ctrl16)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18038, 1150, True))
            Dim __ctrl17 As HtmlInputHidden = Me.__BuildControlhdntxtRetinoRV()
            __parser.AddParsedSubObject(__ctrl17)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19188, 611, True))
            Dim __ctrl18 As HtmlInputHidden = Me.__BuildControlhdntxtRetinoLV()
            __parser.AddParsedSubObject(__ctrl18)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19799, 557, True))
            Dim __ctrl19 As HtmlInputHidden = Me.__BuildControlhdntxtRetinoRH()
            __parser.AddParsedSubObject(__ctrl19)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20356, 458, True))
            Dim __ctrl20 As HtmlInputHidden = Me.__BuildControlhdntxtRetinoLH()
            __parser.AddParsedSubObject(__ctrl20)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20814, 840, True))
            Dim __ctrl21 As HtmlInputText = Me.__BuildControltxtNCTR()
            __parser.AddParsedSubObject(__ctrl21)
            __parser.AddParsedSubObject(New LiteralControl("mmHg</td>" & vbCrLf & "                                <td  style=""width: 40%;"">" & vbCrLf & vbCrLf & "                                 "))
            Dim __ctrl22 As HtmlInputText = Me.__BuildControlddlNCTR()
            __parser.AddParsedSubObject(__ctrl22)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21654, 374, True))
            Dim __ctrl23 As HtmlInputText = Me.__BuildControltxtNCTL()
            __parser.AddParsedSubObject(__ctrl23)
            __parser.AddParsedSubObject(New LiteralControl("mmHg</td>" & vbCrLf & "                                <td  style=""width:40%;"">" & vbCrLf & "                                 "))
            Dim __ctrl24 As HtmlInputText = Me.__BuildControlddlNCTL()
            __parser.AddParsedSubObject(__ctrl24)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22028, 2087, True))
            Dim __ctrl25 As HtmlInputHidden = Me.__BuildControlhdntxtsphPowerR()
            __parser.AddParsedSubObject(__ctrl25)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24115, 262, True))
            Dim __ctrl26 As HtmlInputHidden = Me.__BuildControlhdntxtcylpowerR()
            __parser.AddParsedSubObject(__ctrl26)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24377, 264, True))
            Dim __ctrl27 As HtmlInputText = Me.__BuildControltxtaxispowerR()
            __parser.AddParsedSubObject(__ctrl27)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style1""  style=""width:12.5%;""  >" & vbCrLf & "                                " & vbCrLf & "                                    "))
            Dim __ctrl28 As DropDownList = Me.__BuildControlddlvisionpowerR()
            __parser.AddParsedSubObject(__ctrl28)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24641, 268, True))
            Dim __ctrl29 As HtmlInputHidden = Me.__BuildControlhdntxtaddPGPR()
            __parser.AddParsedSubObject(__ctrl29)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24909, 262, True))
            Dim __ctrl30 As DropDownList = Me.__BuildControlddladdPGPR()
            __parser.AddParsedSubObject(__ctrl30)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25171, 355, True))
            Dim __ctrl31 As HtmlInputHidden = Me.__BuildControlhdntxtsphpowerL()
            __parser.AddParsedSubObject(__ctrl31)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25526, 260, True))
            Dim __ctrl32 As HtmlInputHidden = Me.__BuildControlhdntxtcylpowerL()
            __parser.AddParsedSubObject(__ctrl32)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25786, 263, True))
            Dim __ctrl33 As HtmlInputText = Me.__BuildControltxtaxispowerL()
            __parser.AddParsedSubObject(__ctrl33)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style2""  style=""width:12.5%;""  >" & vbCrLf & "                                      "))
            Dim __ctrl34 As DropDownList = Me.__BuildControlddlvisionpowerL()
            __parser.AddParsedSubObject(__ctrl34)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26049, 263, True))
            Dim __ctrl35 As HtmlInputHidden = Me.__BuildControlhdntxtaddPGPL()
            __parser.AddParsedSubObject(__ctrl35)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26312, 262, True))
            Dim __ctrl36 As DropDownList = Me.__BuildControlddladdPGPL()
            __parser.AddParsedSubObject(__ctrl36)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26574, 740, True))
            Dim __ctrl37 As HtmlInputText = Me.__BuildControltxtATR()
            __parser.AddParsedSubObject(__ctrl37)
            __parser.AddParsedSubObject(New LiteralControl("mmHg</td>" & vbCrLf & "                                <td style=""width: 40%"" >" & vbCrLf & "                                    " & vbCrLf & "                                "))
            Dim __ctrl38 As HtmlInputText = Me.__BuildControlddlATR()
            __parser.AddParsedSubObject(__ctrl38)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27314, 335, True))
            Dim __ctrl39 As HtmlInputText = Me.__BuildControltxtATL()
            __parser.AddParsedSubObject(__ctrl39)
            __parser.AddParsedSubObject(New LiteralControl("mmHg</td>" & vbCrLf & "                                <td   style=""width: 45%"">" & vbCrLf & "                                    " & vbCrLf & "                                "))
            Dim __ctrl40 As HtmlInputText = Me.__BuildControlddlATL()
            __parser.AddParsedSubObject(__ctrl40)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27649, 2017, True))
            Dim __ctrl41 As HtmlInputHidden = Me.__BuildControlhdntxtsphAccR()
            __parser.AddParsedSubObject(__ctrl41)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29666, 259, True))
            Dim __ctrl42 As HtmlInputHidden = Me.__BuildControlhdntxtcylAccR()
            __parser.AddParsedSubObject(__ctrl42)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29925, 260, True))
            Dim __ctrl43 As HtmlInputText = Me.__BuildControltxtaxisSCR()
            __parser.AddParsedSubObject(__ctrl43)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style1"" style=""width:12.5%;"" >" & vbCrLf & "                                    "))
            Dim __ctrl44 As DropDownList = Me.__BuildControlddlvisionSCR()
            __parser.AddParsedSubObject(__ctrl44)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30185, 467, True))
            Dim __ctrl45 As HtmlInputHidden = Me.__BuildControlhdntxtaddAccR()
            __parser.AddParsedSubObject(__ctrl45)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style1"" style=""width:12.5%;"" >" & vbCrLf & "                                    "))
            Dim __ctrl46 As DropDownList = Me.__BuildControlddladdSCR()
            __parser.AddParsedSubObject(__ctrl46)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30652, 353, True))
            Dim __ctrl47 As HtmlInputHidden = Me.__BuildControlhdntxtsphAccL()
            __parser.AddParsedSubObject(__ctrl47)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31005, 260, True))
            Dim __ctrl48 As HtmlInputHidden = Me.__BuildControlhdntxtcylAccL()
            __parser.AddParsedSubObject(__ctrl48)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31265, 259, True))
            Dim __ctrl49 As HtmlInputText = Me.__BuildControltxtaxisSCL()
            __parser.AddParsedSubObject(__ctrl49)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style2"" style=""width:12.5%;"" >" & vbCrLf & "                                      "))
            Dim __ctrl50 As DropDownList = Me.__BuildControlddlvisionSCL()
            __parser.AddParsedSubObject(__ctrl50)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31524, 309, True))
            Dim __ctrl51 As HtmlInputHidden = Me.__BuildControlhdntxtaddAccL()
            __parser.AddParsedSubObject(__ctrl51)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31833, 259, True))
            Dim __ctrl52 As DropDownList = Me.__BuildControlddladdSCL()
            __parser.AddParsedSubObject(__ctrl52)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32092, 1606, True))
            Dim __ctrl53 As DropDownList = Me.__BuildControlddlvisionunaidedsphR()
            __parser.AddParsedSubObject(__ctrl53)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style1"" style=""width:20%;"">" & vbCrLf & "                                    "))
            Dim __ctrl54 As DropDownList = Me.__BuildControlddlvisionunaidedcylR()
            __parser.AddParsedSubObject(__ctrl54)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33698, 298, True))
            Dim __ctrl55 As DropDownList = Me.__BuildControlddlvisionunaidedPHR()
            __parser.AddParsedSubObject(__ctrl55)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33996, 351, True))
            Dim __ctrl56 As DropDownList = Me.__BuildControlddlvisionunaidedsphL()
            __parser.AddParsedSubObject(__ctrl56)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style2"" style=""width:25%;"" >" & vbCrLf & "                                    "))
            Dim __ctrl57 As DropDownList = Me.__BuildControlddlvisionunaidedcylL()
            __parser.AddParsedSubObject(__ctrl57)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                       " & vbCrLf & "                                <td align=""center"" class=""style2""  style=""width:25%;"">" & vbCrLf & "                                      OS"))
            Dim __ctrl58 As DropDownList = Me.__BuildControlddlvisionunaidedPHL()
            __parser.AddParsedSubObject(__ctrl58)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34347, 1983, True))
            Dim __ctrl59 As HtmlInputHidden = Me.__BuildControlhdntxtsphSCR()
            __parser.AddParsedSubObject(__ctrl59)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36330, 261, True))
            Dim __ctrl60 As HtmlInputHidden = Me.__BuildControlhdntxtcylSCR()
            __parser.AddParsedSubObject(__ctrl60)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36591, 261, True))
            Dim __ctrl61 As HtmlInputText = Me.__BuildControltxtaxisPmtR()
            __parser.AddParsedSubObject(__ctrl61)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style1""   style=""width:12.5%;"">" & vbCrLf & "                                    "))
            Dim __ctrl62 As DropDownList = Me.__BuildControlddlvisionPmtR()
            __parser.AddParsedSubObject(__ctrl62)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36852, 302, True))
            Dim __ctrl63 As HtmlInputHidden = Me.__BuildControlhdntxtaddSCR()
            __parser.AddParsedSubObject(__ctrl63)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37154, 261, True))
            Dim __ctrl64 As DropDownList = Me.__BuildControlddladdPMTR()
            __parser.AddParsedSubObject(__ctrl64)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37415, 354, True))
            Dim __ctrl65 As HtmlInputHidden = Me.__BuildControlhdntxtsphSCL()
            __parser.AddParsedSubObject(__ctrl65)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37769, 261, True))
            Dim __ctrl66 As HtmlInputHidden = Me.__BuildControlhdntxtcylSCL()
            __parser.AddParsedSubObject(__ctrl66)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38030, 261, True))
            Dim __ctrl67 As HtmlInputText = Me.__BuildControltxtaxisPmtL()
            __parser.AddParsedSubObject(__ctrl67)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style2""  style=""width:12.5%;"" >" & vbCrLf & "                                      "))
            Dim __ctrl68 As DropDownList = Me.__BuildControlddlvisionPmtL()
            __parser.AddParsedSubObject(__ctrl68)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38291, 309, True))
            Dim __ctrl69 As HtmlInputHidden = Me.__BuildControlhdntxtaddSCL()
            __parser.AddParsedSubObject(__ctrl69)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38600, 262, True))
            Dim __ctrl70 As DropDownList = Me.__BuildControlddladdPMTL()
            __parser.AddParsedSubObject(__ctrl70)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38862, 771, True))
            Dim __ctrl71 As HtmlInputText = Me.__BuildControltxtdrugfordilation()
            __parser.AddParsedSubObject(__ctrl71)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39633, 446, True))
            Dim __ctrl72 As HtmlInputText = Me.__BuildControltxtpgduration()
            __parser.AddParsedSubObject(__ctrl72)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td  style=""width: 33%;"">" & vbCrLf & "                                      "))
            Dim __ctrl73 As HtmlSelect = Me.__BuildControlddlPgduration()
            __parser.AddParsedSubObject(__ctrl73)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40079, 1980, True))
            Dim __ctrl74 As HtmlInputHidden = Me.__BuildControlhdntxtsphPmtR()
            __parser.AddParsedSubObject(__ctrl74)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42059, 307, True))
            Dim __ctrl75 As HtmlInputHidden = Me.__BuildControlhdntxtcylPmtR()
            __parser.AddParsedSubObject(__ctrl75)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42366, 261, True))
            Dim __ctrl76 As HtmlInputText = Me.__BuildControltxtaxisAccR()
            __parser.AddParsedSubObject(__ctrl76)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style1""  style=""width:12.5%;"" >" & vbCrLf & "                                    "))
            Dim __ctrl77 As DropDownList = Me.__BuildControlddlvisionAccR()
            __parser.AddParsedSubObject(__ctrl77)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42627, 274, True))
            Dim __ctrl78 As HtmlInputHidden = Me.__BuildControlhdntxtaddPMTR()
            __parser.AddParsedSubObject(__ctrl78)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42901, 262, True))
            Dim __ctrl79 As DropDownList = Me.__BuildControlddladdAccR()
            __parser.AddParsedSubObject(__ctrl79)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43163, 354, True))
            Dim __ctrl80 As HtmlInputHidden = Me.__BuildControlhdntxtsphPmtL()
            __parser.AddParsedSubObject(__ctrl80)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43517, 261, True))
            Dim __ctrl81 As HtmlInputHidden = Me.__BuildControlhdntxtcylPmtL()
            __parser.AddParsedSubObject(__ctrl81)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43778, 260, True))
            Dim __ctrl82 As HtmlInputText = Me.__BuildControltxtaxisAccL()
            __parser.AddParsedSubObject(__ctrl82)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style2""  style=""width:12.5%;"" >" & vbCrLf & "                                      "))
            Dim __ctrl83 As DropDownList = Me.__BuildControlddlvisionAccL()
            __parser.AddParsedSubObject(__ctrl83)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44038, 438, True))
            Dim __ctrl84 As HtmlInputHidden = Me.__BuildControlhdntxtaddPMTL()
            __parser.AddParsedSubObject(__ctrl84)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td align=""center"" class=""style2""  style=""width:12.5%;"" >" & vbCrLf & "                                    "))
            Dim __ctrl85 As DropDownList = Me.__BuildControlddladdAccL()
            __parser.AddParsedSubObject(__ctrl85)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44476, 632, True))
            Dim __ctrl86 As HtmlInputText = Me.__BuildControltxtservice()
            __parser.AddParsedSubObject(__ctrl86)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45108, 410, True))
            Dim __ctrl87 As HtmlTextArea = Me.__BuildControltxtadvice()
            __parser.AddParsedSubObject(__ctrl87)
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        </td>" & vbCrLf & "                </tr>" & vbCrLf & "                </table>" & vbCrLf & "        " & vbCrLf & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlupdPanel1() As UpdatePanel
            Dim __ctrl As UpdatePanel = New UpdatePanel()
            Me.updPanel1 = __ctrl
            __ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control8))
            __ctrl.ID = "updPanel1"
            __ctrl.UpdateMode = UpdatePanelUpdateMode.Conditional
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControldivPrevData() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divPrevData = __ctrl
            __ctrl.ID = "divPrevData"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:none;")
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnLoad() As HtmlInputButton
            Dim __ctrl As HtmlInputButton = New HtmlInputButton()
            Me.btnLoad = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "button")
            __ctrl.ID = "btnLoad"
            __ctrl.Value = "View Previous"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:100px; height:30px;display:none;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidEyeCode() As HtmlInputHidden
            Dim __ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidEyeCode = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidEyeCode"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtSave() As Button
            Dim __ctrl As Button = New Button()
            Me.btSave = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btSave"
            __ctrl.CssClass = "NewButton"
            __ctrl.Text = "Save & Continue [Alt+S]"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "margin-right: 40px; height:30px;")
            __ctrl.UseSubmitBehavior = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControleyeexamination() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            Me.eyeexamination = __ctrl
            __ctrl.ID = "eyeexamination"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & "    <div id=""SummaryDiv"" " & vbCrLf & "            style=""margin-bottom: 43px; width: 100%; box-sizing:border-box; padding: 3px !important; margin-right: 0px;background-color:#F8F8F8;  "">" & vbCrLf & "        "))
            Dim __ctrl1 As ScriptManager = Me.__BuildControlScriptManager1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div class=""TitleDisplay"">" & vbCrLf & "           EYE EXAMINATION" & vbCrLf & "        </div>" & vbCrLf & "         "))
            Dim __ctrl2 As UpdatePanel = Me.__BuildControlupdPanel1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "   </div>" & vbCrLf & "   "))
            Dim __ctrl3 As HtmlGenericControl = Me.__BuildControldivPrevData()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45518, 448, True))
            Dim __ctrl4 As HtmlInputButton = Me.__BuildControlbtnLoad()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45966, 292, True))
            Dim __ctrl5 As HtmlInputHidden = Me.__BuildControlhidEyeCode()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim __ctrl6 As Button = Me.__BuildControlbtSave()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "   " & vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As emr_eyeexamination_aspx)
            Me.InitializeCulture()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE HTML>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim __ctrl1 As HtmlHead = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            Dim __ctrl2 As HtmlForm = Me.__BuildControleyeexamination()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 2030789573
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
