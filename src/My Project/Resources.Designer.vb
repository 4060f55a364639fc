'------------------------------------------------------------------------------
' Strongly typed access to the project's resources (My Project\Resources.resx).
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("EasyZ8TC.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property SelLoadFile() As String
            Get
                Return ResourceManager.GetString("SelLoadFile")
            End Get
        End Property

        Friend ReadOnly Property ErrLoadFile() As String
            Get
                Return ResourceManager.GetString("ErrLoadFile")
            End Get
        End Property

        Friend ReadOnly Property ErrLoadFileDef() As String
            Get
                Return ResourceManager.GetString("ErrLoadFileDef")
            End Get
        End Property

        Friend ReadOnly Property SendOk() As String
            Get
                Return ResourceManager.GetString("SendOk")
            End Get
        End Property

        Friend ReadOnly Property SendErr() As String
            Get
                Return ResourceManager.GetString("SendErr")
            End Get
        End Property

        Friend ReadOnly Property ReadOk() As String
            Get
                Return ResourceManager.GetString("ReadOk")
            End Get
        End Property

        Friend ReadOnly Property ReadErr() As String
            Get
                Return ResourceManager.GetString("ReadErr")
            End Get
        End Property

        Friend ReadOnly Property StNonConnesso() As String
            Get
                Return ResourceManager.GetString("StNonConnesso")
            End Get
        End Property

        Friend ReadOnly Property apri_conf_trasp_z() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("apri_conf_trasp_z"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property apri_da_file_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("apri_da_file_trasp"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property apri_da_z_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("apri_da_z_trasp"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property avanti3_trasp_ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("avanti3_trasp_ok"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dip_generic_off() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dip_generic_off"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property home() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("home"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property indietro3_trasp_ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("indietro3_trasp_ok"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property invia_a_Z_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("invia_a_Z_trasp"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property led_spento() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("led_spento"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property modifica_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("modifica_trasp"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property new_conf_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("new_conf_trasp"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property offline_trasp_Z() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("offline_trasp_Z"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property prova_conf_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("prova_conf_trasp"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ricerca_auto_trasp_ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ricerca_auto_trasp_ok"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ricerca_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ricerca_trasp"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property salva_su_file_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("salva_su_file_trasp"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sfondo_Easy_New2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sfondo_Easy_New2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stop_trasp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop_trasp"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property torna_menu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("torna_menu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
