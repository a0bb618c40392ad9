Namespace My.Resources

    'Strongly typed access to the images in resImages.resx, as the resource designer writes it.
    Friend Module resImages

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WormSweeper.resImages", GetType(resImages).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property backup() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("backup"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnAbout() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnAbout"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnAbout_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnAbout_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnBackup() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnBackup"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnBackup_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnBackup_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnCancel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnCancel"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnCancel_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnCancel_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnClean() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnClean"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnClean_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnClean_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnDetails() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnDetails"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnDetails_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnDetails_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnDone() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnDone"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnDone_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnDone_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnHelp() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnHelp"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnHelp_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnHelp_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnLater() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnLater"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnLater_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnLater_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnLog() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnLog"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnLog_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnLog_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnReboot() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnReboot"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnReboot_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnReboot_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnRestore() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnRestore"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btnRestore_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btnRestore_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property computer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("computer"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mainback() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mainback"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mainwhite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mainwhite"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property question() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("question"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property question_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("question_hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property restart() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("restart"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property restore() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("restore"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property scanner() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("scanner"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splash() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("splash"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property success() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("success"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property web() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("web"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property web_hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("web_hover"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
