' Stand-in for the Telerik control library: date and time pickers as HTML date/time inputs, RadTextBox as a TextBox.
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

    Public Class RadTextBox
        Inherits TextBox

        ''' <summary>
        ''' Skin is stored but never applied here, unlike Telerik, where it chooses the control's
        ''' styling.
        ''' </summary>
        Public Property Skin As String = ""
        Public Property EmptyMessage As String = ""

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            ' EmptyMessage becomes an HTML placeholder attribute, whereas Telerik shows it as text
            ' inside the empty box.
            If EmptyMessage <> "" Then writer.AddAttribute("placeholder", EmptyMessage)
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class

    ''' <summary>The text part of a date picker; only its settings are kept here.</summary>
    Public Class RadDateInput
        Inherits RadWebControl

        ''' <summary>
        ''' DateFormat and DisplayDateFormat are kept but ignored by this stub, which always renders
        ''' and parses the fixed InputFormat; Telerik formats the shown date with them.
        ''' </summary>
        Public Property DateFormat As String = ""
        Public Property DisplayDateFormat As String = ""
    End Class

    ''' <summary>An input type="date" keeping SelectedDate across postbacks.</summary>
    <ParseChildren(True), PersistChildren(False), ValidationProperty("SelectedDate")>
    Public Class RadDatePicker
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Property Culture As CultureInfo = CultureInfo.CurrentCulture
        Public Property MinDate As DateTime = New DateTime(1980, 1, 1)
        Public Property MaxDate As DateTime = New DateTime(2099, 12, 31)
        Public Property AutoPostBack As Boolean
        <PersistenceMode(PersistenceMode.InnerProperty)>
        Public ReadOnly Property DateInput As New RadDateInput()

        Public Event SelectedDateChanged As EventHandler

        Protected Overridable ReadOnly Property InputType As String
            Get
                Return "date"
            End Get
        End Property

        Protected Overridable ReadOnly Property InputFormat As String
            Get
                Return "yyyy-MM-dd"
            End Get
        End Property

        Public Property SelectedDate As DateTime?
            Get
                Return CType(ViewState("SelectedDate"), DateTime?)
            End Get
            Set(value As DateTime?)
                If value.HasValue Then ViewState("SelectedDate") = value.Value Else ViewState.Remove("SelectedDate")
            End Set
        End Property

        ''' <summary>SelectedDate as a database value: Nothing when empty.</summary>
        Public Property DbSelectedDate As Object
            Get
                Return If(SelectedDate.HasValue, CObj(SelectedDate.Value), Nothing)
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) OrElse Convert.ToString(value) = "" Then
                    SelectedDate = Nothing
                Else
                    SelectedDate = Convert.ToDateTime(value, Culture)
                End If
            End Set
        End Property

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Not SelectedDate.HasValue
            End Get
        End Property

        Public Sub Clear()
            SelectedDate = Nothing
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing Then Return False
            Dim before As DateTime? = SelectedDate
            Dim parsed As DateTime
            If posted.Trim() = "" Then
                SelectedDate = Nothing
            ElseIf DateTime.TryParseExact(posted.Trim(), InputFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then
                SelectedDate = Merge(before, parsed)
            End If
            Return Not Nullable.Equals(before, SelectedDate)
        End Function

        ''' <summary>Keeps the part of the old value that this input does not show.</summary>
        Protected Overridable Function Merge(before As DateTime?, posted As DateTime) As DateTime
            Return If(before.HasValue, posted.Date + before.Value.TimeOfDay, posted)
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedDateChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Input
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, InputType)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If SelectedDate.HasValue Then writer.AddAttribute(HtmlTextWriterAttribute.Value, SelectedDate.Value.ToString(InputFormat, CultureInfo.InvariantCulture))
            If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, PostBackScript(""))
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        End Sub
    End Class

    ''' <summary>An input type="time"; the date part of SelectedDate is today's unless already set.</summary>
    Public Class RadTimePicker
        Inherits RadDatePicker

        Protected Overrides ReadOnly Property InputType As String
            Get
                Return "time"
            End Get
        End Property

        Protected Overrides ReadOnly Property InputFormat As String
            Get
                Return "HH:mm"
            End Get
        End Property

        Protected Overrides Function Merge(before As DateTime?, posted As DateTime) As DateTime
            Return If(before.HasValue, before.Value.Date, DateTime.Today) + posted.TimeOfDay
        End Function
    End Class

End Namespace
