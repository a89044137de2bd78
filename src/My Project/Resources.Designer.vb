Namespace My.Resources

    ''' <summary>
    ''' The program's images. The original pictures are not part of the sources: each one is a
    ''' blank placeholder of the same name, so that every form that shows it opens.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private Function Placeholder() As System.Drawing.Bitmap
            Return New System.Drawing.Bitmap(24, 24)
        End Function

        ''' <summary>The eraser cursor of the signature and photo editor (scansione).</summary>
        Friend ReadOnly Property gomma() As System.Drawing.Icon
            Get
                Return System.Drawing.Icon.FromHandle(Placeholder().GetHicon())
            End Get
        End Property

        Friend ReadOnly Property AUTOSTRADA() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property BackP() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property _stop() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property abilitazioni() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property abirido() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property abirinn() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property add() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property ade() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property aggiorna() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property aggiornastato() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property annulla() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property anteprima() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property avanti() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property bacchetta() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property back() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property calcCF() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property cercaomo() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property cercaportale() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property checked() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property cie() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property conferma() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property connect() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property delfoto() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property diacritico() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property divieto() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property euro2() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property exel() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property extraurbana() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property iconaconnAS() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property iconaconnessioneAS() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property impostaz() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property impprezzi() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property indietro() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property info22() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property info22bn() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property modifica() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property noteana() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property notification_1040216() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property notturna() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property pagopapiccolo() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property patente() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property pdfIconapiccola_25px() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property pdfIconapiccola_25pxBN() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property printB() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property printC() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property privacy() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property riccre() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property riepilogo() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property ritenta() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property saldoana() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property seleziona() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property stampana() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property stampante() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property statino() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property trasm() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property uncheked() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property veremiss() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property whap() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property

        Friend ReadOnly Property worldconn() As System.Drawing.Bitmap
            Get
                Return Placeholder()
            End Get
        End Property
    End Module
End Namespace
