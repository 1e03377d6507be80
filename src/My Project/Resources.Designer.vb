Namespace My.Resources

    ''' <summary>
    ''' The program's own strings and images, in the culture of the running thread.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Easy_ZE_4DI2AI2DO.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo

        Private Function Immagine(ByVal nome As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(nome, Culture), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property Sfondo_Easy_New2() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("Sfondo_Easy_New2")
            End Get
        End Property

        Friend ReadOnly Property annulla_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("annulla_trasp")
            End Get
        End Property

        Friend ReadOnly Property apri_conf_trasp_z() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("apri_conf_trasp_z")
            End Get
        End Property

        Friend ReadOnly Property apri_da_file_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("apri_da_file_trasp")
            End Get
        End Property

        Friend ReadOnly Property apri_da_z_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("apri_da_z_trasp")
            End Get
        End Property

        Friend ReadOnly Property avanti3_trasp_ok() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("avanti3_trasp_ok")
            End Get
        End Property

        Friend ReadOnly Property connessione_ZBridge2() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("connessione_ZBridge2")
            End Get
        End Property

        Friend ReadOnly Property deviatore_su() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("deviatore_su")
            End Get
        End Property

        Friend ReadOnly Property dip_generic_off() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("dip_generic_off")
            End Get
        End Property

        Friend ReadOnly Property dip_generic_on() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("dip_generic_on")
            End Get
        End Property

        Friend ReadOnly Property help_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("help_trasp")
            End Get
        End Property

        Friend ReadOnly Property home() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("home")
            End Get
        End Property

        Friend ReadOnly Property indietro3_trasp_ok() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("indietro3_trasp_ok")
            End Get
        End Property

        Friend ReadOnly Property invia_a_Z_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("invia_a_Z_trasp")
            End Get
        End Property

        Friend ReadOnly Property modifica_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("modifica_trasp")
            End Get
        End Property

        Friend ReadOnly Property new_conf_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("new_conf_trasp")
            End Get
        End Property

        Friend ReadOnly Property offline_trasp_Z() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("offline_trasp_Z")
            End Get
        End Property

        Friend ReadOnly Property ok_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("ok_trasp")
            End Get
        End Property

        Friend ReadOnly Property prova_conf_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("prova_conf_trasp")
            End Get
        End Property

        Friend ReadOnly Property ricerca_auto_trasp_ok() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("ricerca_auto_trasp_ok")
            End Get
        End Property

        Friend ReadOnly Property salva_su_file_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("salva_su_file_trasp")
            End Get
        End Property

        Friend ReadOnly Property stop_trasp() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("stop_trasp")
            End Get
        End Property

        Friend ReadOnly Property torna_menu() As Global.System.Drawing.Bitmap
            Get
                Return Immagine("torna_menu")
            End Get
        End Property

        Friend ReadOnly Property SendOk() As String
            Get
                Return ResourceManager.GetString("SendOk", Culture)
            End Get
        End Property

        Friend ReadOnly Property SendErr() As String
            Get
                Return ResourceManager.GetString("SendErr", Culture)
            End Get
        End Property

        Friend ReadOnly Property ReadOk() As String
            Get
                Return ResourceManager.GetString("ReadOk", Culture)
            End Get
        End Property

        Friend ReadOnly Property ReadErr() As String
            Get
                Return ResourceManager.GetString("ReadErr", Culture)
            End Get
        End Property

        Friend ReadOnly Property StNonConnesso() As String
            Get
                Return ResourceManager.GetString("StNonConnesso", Culture)
            End Get
        End Property

        Friend ReadOnly Property FinePrg() As String
            Get
                Return ResourceManager.GetString("FinePrg", Culture)
            End Get
        End Property

        Friend ReadOnly Property WorkDir() As String
            Get
                Return ResourceManager.GetString("WorkDir", Culture)
            End Get
        End Property

        Friend ReadOnly Property nuovaVersione() As String
            Get
                Return ResourceManager.GetString("nuovaVersione", Culture)
            End Get
        End Property

        Friend ReadOnly Property versioneAggiornata() As String
            Get
                Return ResourceManager.GetString("versioneAggiornata", Culture)
            End Get
        End Property

        Friend ReadOnly Property Aggiornamento() As String
            Get
                Return ResourceManager.GetString("Aggiornamento", Culture)
            End Get
        End Property

        Friend ReadOnly Property StConnesso() As String
            Get
                Return ResourceManager.GetString("StConnesso", Culture)
            End Get
        End Property

        Friend ReadOnly Property NessunModulo() As String
            Get
                Return ResourceManager.GetString("NessunModulo", Culture)
            End Get
        End Property

        Friend ReadOnly Property FwOk() As String
            Get
                Return ResourceManager.GetString("FwOk", Culture)
            End Get
        End Property

        Friend ReadOnly Property FwErr() As String
            Get
                Return ResourceManager.GetString("FwErr", Culture)
            End Get
        End Property

        Friend ReadOnly Property FwFermato() As String
            Get
                Return ResourceManager.GetString("FwFermato", Culture)
            End Get
        End Property

        Friend ReadOnly Property FwNessunFile() As String
            Get
                Return ResourceManager.GetString("FwNessunFile", Culture)
            End Get
        End Property

        Friend ReadOnly Property FiltroIni() As String
            Get
                Return ResourceManager.GetString("FiltroIni", Culture)
            End Get
        End Property

        Friend ReadOnly Property FileCfgErr() As String
            Get
                Return ResourceManager.GetString("FileCfgErr", Culture)
            End Get
        End Property

        Friend ReadOnly Property TestErr() As String
            Get
                Return ResourceManager.GetString("TestErr", Culture)
            End Get
        End Property

    End Module
End Namespace
