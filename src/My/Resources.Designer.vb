Option Strict On
Option Explicit On

Namespace My.Resources

    'The images of the toolbars and menus, read from My\Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SipProfessionalVoiceCallManager2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property AutoReplyEntry() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AutoReplyEntry", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Compose() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Compose", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Compose1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Compose1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Contacts() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Contacts", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Document_Add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Document_Add", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Document_Cancel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Document_Cancel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Document_Delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Document_Delete", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Document_Edit1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Document_Edit1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Document_Save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Document_Save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Export1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Export1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Failure() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Failure", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Forward() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Forward", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Groups() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Groups", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Inbox() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Inbox", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Outbox() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Outbox", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pause() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pause", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Reply() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Reply", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Resend() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Resend", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Resume1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Resume1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Schedule() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Schedule", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ScheduleEntry() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ScheduleEntry", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sent() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sent", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property StartAll() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("StartAll", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property StartAutoReply() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("StartAutoReply", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property StartSchedular() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("StartSchedular", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property StopAll() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("StopAll", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property StopAutoReply() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("StopAutoReply", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property StopSchedular() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("StopSchedular", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Template() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Template", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _next() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("next", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property previous() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("previous", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
