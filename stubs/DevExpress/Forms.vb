' Stand-in for DevExpress WinForms forms and wait forms (XtraForm, RibbonForm base, SplashScreen,
' SplashScreenManager, WaitForm, ProgressPanel, SvgImage): plain System.Windows.Forms underneath, with only the
' members the program and the print library use.

Namespace DevExpress.Utils.Svg

    ''' <summary>A vector image read from a form's resources; the stand-in keeps its text only.</summary>
    <System.ComponentModel.TypeConverter(GetType(SvgImageConverter))>
    Public Class SvgImage
        Public Property Testo As String
    End Class

    Public Class SvgImageConverter
        Inherits System.ComponentModel.TypeConverter

        Public Overrides Function CanConvertFrom(context As System.ComponentModel.ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(context As System.ComponentModel.ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
            If TypeOf value Is String Then Return New SvgImage With {.Testo = CStr(value)}
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class FormIconOptions
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property Image As System.Drawing.Image
    End Class

    Public Class XtraForm
        Inherits System.Windows.Forms.Form

        Private ReadOnly mIconOptions As New FormIconOptions

        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
        Public ReadOnly Property IconOptions As FormIconOptions
            Get
                Return mIconOptions
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraWaitForm

    ''' <summary>A small "please wait" window with a caption and a description.</summary>
    Public Class WaitForm
        Inherits DevExpress.XtraEditors.XtraForm

        Private ReadOnly lblCaption As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 24}
        Private ReadOnly lblDescription As New Label With {.Dock = DockStyle.Fill, .AutoSize = False}

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(260, 60)
            Controls.Add(lblDescription)
            Controls.Add(lblCaption)
        End Sub

        Public Overridable Sub SetCaption(ByVal caption As String)
            lblCaption.Text = caption
        End Sub

        Public Overridable Sub SetDescription(ByVal description As String)
            lblDescription.Text = description
        End Sub

        Public Overridable Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        End Sub
    End Class

    ''' <summary>The "please wait" spinner of the start form: it keeps its settings and draws nothing.</summary>
    Public Class ProgressPanel
        Inherits Control

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceDescription As New DevExpress.Utils.AppearanceObject
        Public Property Caption As String
        Public Property Description As String
        Public Property ShowCaption As Boolean
        Public Property ShowDescription As Boolean
        Public Property ImageHorzOffset As Integer
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    Public Class SplashScreen
        Inherits System.Windows.Forms.Form
    End Class

    ''' <summary>
    ''' Shows the wait form over its parent without blocking: the form is shown modeless on the
    ''' calling thread, and showing or closing it twice does nothing.
    ''' </summary>
    Public Class SplashScreenManager
        Inherits System.ComponentModel.Component

        Private ReadOnly mParent As Form
        Private ReadOnly mTipo As Type
        Private mForm As Form

        Public Property ClosingDelay As Integer

        ''' <summary>
        ''' useFadeIn and useFadeOut are ignored and ClosingDelay is only stored, so the form
        ''' appears and closes at once. DevExpress can fade it in and out and delay its closing.
        ''' </summary>
        Public Sub New(ByVal parentForm As Form, ByVal splashFormType As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean)
            mParent = parentForm
            mTipo = splashFormType
        End Sub

        Public ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return mForm IsNot Nothing
            End Get
        End Property

        Public Sub ShowWaitForm()
            If mForm IsNot Nothing Then Exit Sub
            mForm = CType(Activator.CreateInstance(mTipo), Form)
            ' mParent is not used here: the form is not owned by the parent, and WaitForm centres
            ' itself on the screen. DevExpress runs the wait form on its own thread, placed over
            ' the parent form.
            mForm.Show()
            mForm.Refresh()
        End Sub

        Public Sub SetWaitFormCaption(ByVal caption As String)
            Dim w = TryCast(mForm, DevExpress.XtraWaitForm.WaitForm)
            If w IsNot Nothing Then w.SetCaption(caption)
        End Sub

        Public Sub SetWaitFormDescription(ByVal description As String)
            Dim w = TryCast(mForm, DevExpress.XtraWaitForm.WaitForm)
            If w IsNot Nothing Then w.SetDescription(description)
        End Sub

        Public Sub CloseWaitForm()
            If mForm Is Nothing Then Exit Sub
            mForm.Close()
            mForm.Dispose()
            mForm = Nothing
        End Sub
    End Class

End Namespace
