Namespace My.Resources

    Partial Public Class LangResources

        Public Shared ReadOnly Property ComboLocalization_10min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_10min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_15min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_15min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_1min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_1min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_2min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_2min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_30min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_30min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_30sec() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_30sec", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_3min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_3min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_4min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_4min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_5min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_5min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_60min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_60min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_6min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_6min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_7min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_7min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_8min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_8min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_9min() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_9min", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_All() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_All", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_Center() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_Center", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_Displayed() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_Displayed", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_Favorites() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_Favorites", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_Left() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_Left", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_List() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_List", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_Never() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_Never", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ComboLocalization_Right() As String
            Get
                Return ResourceManager.GetString("ComboLocalization_Right", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property FanArt() As String
            Get
                Return ResourceManager.GetString("FanArt", resourceCulture)
            End Get
        End Property

        Public Shared ReadOnly Property ShowInExplorer() As String
            Get
                Return ResourceManager.GetString("ShowInExplorer", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
