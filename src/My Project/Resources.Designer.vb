Namespace My.Resources

    ''' <summary>
    ''' My Project\Resources.resx のリソースを厳密に型指定して参照します。
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BitBangingTest.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>チャート表示ボタンの画像</summary>
        Friend ReadOnly Property Chart() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Chart"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
