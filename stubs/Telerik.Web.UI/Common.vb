' Stand-in for Telerik.Web.UI: shared pieces, containers, ajax, script manager and date picker.
' Written for this project from the page's calls; plain HTML and real postbacks, not the vendor's code.

<Assembly: WebResource("Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png", "image/png")>

Namespace Telerik.Web
    Public NotInheritable Class SkinRegistrar
        Public Shared Function GetWebResourceUrl(page As Page, type As Type, name As String) As String
            Return page.ClientScript.GetWebResourceUrl(type, name)
        End Function
    End Class
End Namespace

Namespace Telerik.Web.UI
    Public Enum RadComboBoxFilter
        None
        Contains
    End Enum

    Public Enum RadComboBoxSort
        None
        Ascending
    End Enum

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Enum GridPagerMode
        Advanced
    End Enum

    Public Enum AnimationType
        None
        OutQuint
    End Enum

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

    ''' <summary>An item of a list control: text, value and HTML attributes.</summary>
    Public MustInherit Class ItemBase
        Inherits Control
        Implements IAttributeAccessor

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public ReadOnly Property Attributes As New AttributeCollection(New StateBag(True))

        Private Function GetAttribute(key As String) As String Implements IAttributeAccessor.GetAttribute
            Return Attributes(key)
        End Function

        Private Sub SetAttribute(key As String, value As String) Implements IAttributeAccessor.SetAttribute
            Attributes(key) = value
        End Sub
    End Class

    ''' <summary>Renders its children (and the page's code blocks) as they are.</summary>
    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadAjaxLoadingPanel
        Inherits Panel

        Public Sub New()
            Style("display") = "none"
        End Sub
    End Class

    ''' <summary>
    ''' The page's ScriptManager (scripts registered through ScriptManager render through it), with full
    ''' postbacks; it also renders the client function the page uses to open windows.
    ''' </summary>
    Public Class RadScriptManager
        Inherits ScriptManager

        Public Property EnableScriptCombine As Boolean = True

        Public Sub New()
            EnablePartialRendering = False
        End Sub

        Protected Overrides Sub Render(w As HtmlTextWriter)
            w.Write("<script type=""text/javascript"">" &
                "function GetRadWindowManager(){return{open:function(u,n,f){return window.open(u,n||'_blank',f);}};}</script>")
            MyBase.Render(w)
        End Sub
    End Class

    ''' <summary>Postbacks are full page postbacks; Alert shows its text in the browser after one.</summary>
    Public Class RadAjaxManager
        Inherits Control

        Public Property AsyncPostBackTimeout As Integer
        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection

        Public Sub Alert(text As String)
            Page.ClientScript.RegisterStartupScript(GetType(RadAjaxManager), "alert:" & text,
                "alert(" & HttpUtility.JavaScriptStringEncode(text, True) & ");", True)
        End Sub
    End Class

    Public Class AjaxSettingsCollection
        Inherits Collection(Of AjaxSetting)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits Collection(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    ''' <summary>Its attributes go on the picker's input.</summary>
    Public Class RadDateInput
        Inherits WebControl
    End Class

    ''' <summary>A date input named after the picker's UniqueID; the posted date is DbSelectedDate.</summary>
    Public Class RadDatePicker
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Property Skin As String
        Public ReadOnly Property DateInput As New RadDateInput

        ''' <summary>The chosen date, or Nothing when the box is empty.</summary>
        Public Property DbSelectedDate As Object
            Get
                Return ViewState("Date")
            End Get
            Set(value As Object)
                ViewState("Date") = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Input
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(w As HtmlTextWriter)
            MyBase.AddAttributesToRender(w)
            w.AddAttribute(HtmlTextWriterAttribute.Type, "date")
            w.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            w.AddAttribute(HtmlTextWriterAttribute.Value, If(DbSelectedDate Is Nothing, "", CDate(DbSelectedDate).ToString("yyyy-MM-dd")))
            DateInput.Attributes.AddAttributes(w)
        End Sub

        Public Function LoadPostData(key As String, post As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim d As Date
            DbSelectedDate = If(Date.TryParse(post(key), CultureInfo.InvariantCulture, DateTimeStyles.None, d), CObj(d), Nothing)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class
End Namespace
