Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        'The default of every collection setting: an empty list, so that For Each and Contains work on a first run.
        Private Const EmptyList As String = "<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />"

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property About() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("About"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("About") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property AboutTab() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("AboutTab"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("AboutTab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Add() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Add"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Add") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Apply() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Apply"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Apply") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property ApplyLang() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("ApplyLang"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("ApplyLang") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Bookmarks() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Bookmarks"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Bookmarks") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Bookmarksstrip() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Bookmarksstrip"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Bookmarksstrip") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Button10() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Button10"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Button10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Button6() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Button6"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Button6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Button7() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Button7"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Button7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Button9() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Button9"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Button9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Cancel() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Cancel"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Cancel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Contact() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Contact"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Contact") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property CurLang2() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("CurLang2"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("CurLang2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property CurLanguage() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("CurLanguage"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("CurLanguage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property CurTheme() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("CurTheme"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("CurTheme") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Dutch() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Dutch"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Dutch") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Email() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Email"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Email") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property English() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("English"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("English") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property EnterEmail() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("EnterEmail"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("EnterEmail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property EnterMessage() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("EnterMessage"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("EnterMessage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property ExitDuck() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("ExitDuck"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("ExitDuck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Extra() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Extra"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Extra") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property FeedBackTab() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("FeedBackTab"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("FeedBackTab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property FeedbackSend() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("FeedbackSend"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("FeedbackSend") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Feedbackextra() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Feedbackextra"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Feedbackextra") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Feedbacktext() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Feedbacktext"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Feedbacktext") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property File() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("File"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("File") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property French() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("French"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("French") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property German() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("German"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("German") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Gold() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Gold"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Gold") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Gray() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Gray"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Gray") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Help() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Help"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Help") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property HomepageTab() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("HomepageTab"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("HomepageTab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Info() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Info"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Info") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Language() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Language"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Language") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property LanguageTab() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("LanguageTab"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("LanguageTab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property LicenseTab() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("LicenseTab"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("LicenseTab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Lime() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Lime"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Lime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Message() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Message"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Message") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property MessagecSend() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("MessagecSend"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("MessagecSend") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Name() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Name"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property NoEmail() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("NoEmail"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("NoEmail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property NoHomepage() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("NoHomepage"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("NoHomepage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property NoMessage() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("NoMessage"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("NoMessage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property NoOption() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("NoOption"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("NoOption") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property NoUrl() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("NoUrl"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("NoUrl") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property PageProperties() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("PageProperties"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("PageProperties") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property PageSetup() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("PageSetup"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("PageSetup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Print() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Print"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Print") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Printpreview() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Printpreview"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Printpreview") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property RegMail() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("RegMail"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("RegMail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Regular() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Regular"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Regular") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Remove() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Remove"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Remove") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property RemoveAll() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("RemoveAll"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("RemoveAll") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property SavePage() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("SavePage"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("SavePage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Send() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Send"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Send") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Settings() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Settings"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Settings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property SkyBlue() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("SkyBlue"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("SkyBlue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Subject() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Subject"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Subject") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property ThemeTab() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("ThemeTab"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("ThemeTab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property Update() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Update"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("Update") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property UseCurrent() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("UseCurrent"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("UseCurrent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property UseDefault() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("UseDefault"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("UseDefault") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property homepage() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("homepage"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("homepage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(EmptyList)> _
        Public Property status() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("status"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(value As Global.System.Collections.Specialized.StringCollection)
                Me("status") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("smtp.gmail.com")> _
        Public ReadOnly Property SmtpHost() As String
            Get
                Return CType(Me("SmtpHost"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property form3() As String
            Get
                Return CType(Me("form3"), String)
            End Get
            Set(value As String)
                Me("form3") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.Duck_Web_Browser.My.MySettings
            Get
                Return Global.Duck_Web_Browser.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
