'Images of the forms, read from Resources.resx.
Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Store_Managment.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function GetBitmap(name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property BasicTypesAdd() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("BasicTypesAdd")
            End Get
        End Property

        Friend ReadOnly Property BasicTypesEdit() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("BasicTypesEdit")
            End Get
        End Property

        Friend ReadOnly Property BasicTypesDelete() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("BasicTypesDelete")
            End Get
        End Property

        Friend ReadOnly Property BasicTypesSearch1() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("BasicTypesSearch1")
            End Get
        End Property

        Friend ReadOnly Property check_connncet_button() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("check_connncet_button")
            End Get
        End Property

        Friend ReadOnly Property login_buttn() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("login_buttn")
            End Get
        End Property

        Friend ReadOnly Property Wrong() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("Wrong")
            End Get
        End Property

        Friend ReadOnly Property Right() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("Right")
            End Get
        End Property

        Friend ReadOnly Property UserAndPasswords() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("UserAndPasswords")
            End Get
        End Property

        Friend ReadOnly Property Password() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("Password")
            End Get
        End Property

        Friend ReadOnly Property user() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("user")
            End Get
        End Property

        Friend ReadOnly Property f_login() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("f_login")
            End Get
        End Property

        Friend ReadOnly Property StoreManagement() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("StoreManagement")
            End Get
        End Property

        Friend ReadOnly Property BasicCustomersAdd() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("BasicCustomersAdd")
            End Get
        End Property

        Friend ReadOnly Property BasicCustomersEdit() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("BasicCustomersEdit")
            End Get
        End Property

        Friend ReadOnly Property BasicCustomersDelete() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("BasicCustomersDelete")
            End Get
        End Property

        Friend ReadOnly Property info() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("info")
            End Get
        End Property

        Friend ReadOnly Property bullet_toggle_minus() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("bullet_toggle_minus")
            End Get
        End Property

        Friend ReadOnly Property power_button_icon() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("power_button_icon")
            End Get
        End Property

        Friend ReadOnly Property logo() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("logo")
            End Get
        End Property

        Friend ReadOnly Property dash_ico2() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("dash_ico2")
            End Get
        End Property

        Friend ReadOnly Property BasicTypesSearch() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("BasicTypesSearch")
            End Get
        End Property

        Friend ReadOnly Property customers() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("customers")
            End Get
        End Property

        Friend ReadOnly Property BasicTypeSearch() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("BasicTypeSearch")
            End Get
        End Property

        Friend ReadOnly Property actions() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("actions")
            End Get
        End Property

        Friend ReadOnly Property Invoicesale() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("Invoicesale")
            End Get
        End Property
    End Module
End Namespace
