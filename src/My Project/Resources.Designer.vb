Namespace My.Resources

    'Класс строго типизированных ресурсов: картинка теории на первой вкладке.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("основные_законы_алгебры.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property основные_законы_алгебры() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("основные_законы_алгебры"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
