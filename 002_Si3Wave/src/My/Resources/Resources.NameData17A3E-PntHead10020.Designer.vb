Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Public Module Resources
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A3E() As String
            Get
                Return ResourceManager.GetString("NameData17A3E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A3F() As String
            Get
                Return ResourceManager.GetString("NameData17A3F", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A40() As String
            Get
                Return ResourceManager.GetString("NameData17A40", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A41() As String
            Get
                Return ResourceManager.GetString("NameData17A41", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A42() As String
            Get
                Return ResourceManager.GetString("NameData17A42", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A43() As String
            Get
                Return ResourceManager.GetString("NameData17A43", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A44() As String
            Get
                Return ResourceManager.GetString("NameData17A44", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A45() As String
            Get
                Return ResourceManager.GetString("NameData17A45", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A46() As String
            Get
                Return ResourceManager.GetString("NameData17A46", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A47() As String
            Get
                Return ResourceManager.GetString("NameData17A47", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A48() As String
            Get
                Return ResourceManager.GetString("NameData17A48", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A49() As String
            Get
                Return ResourceManager.GetString("NameData17A49", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A4A() As String
            Get
                Return ResourceManager.GetString("NameData17A4A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A4B() As String
            Get
                Return ResourceManager.GetString("NameData17A4B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A4C() As String
            Get
                Return ResourceManager.GetString("NameData17A4C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A4D() As String
            Get
                Return ResourceManager.GetString("NameData17A4D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A4E() As String
            Get
                Return ResourceManager.GetString("NameData17A4E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A4F() As String
            Get
                Return ResourceManager.GetString("NameData17A4F", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A50() As String
            Get
                Return ResourceManager.GetString("NameData17A50", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A51() As String
            Get
                Return ResourceManager.GetString("NameData17A51", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A52() As String
            Get
                Return ResourceManager.GetString("NameData17A52", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A53() As String
            Get
                Return ResourceManager.GetString("NameData17A53", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A54() As String
            Get
                Return ResourceManager.GetString("NameData17A54", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A55() As String
            Get
                Return ResourceManager.GetString("NameData17A55", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A56() As String
            Get
                Return ResourceManager.GetString("NameData17A56", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A57() As String
            Get
                Return ResourceManager.GetString("NameData17A57", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A58() As String
            Get
                Return ResourceManager.GetString("NameData17A58", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A59() As String
            Get
                Return ResourceManager.GetString("NameData17A59", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A5A() As String
            Get
                Return ResourceManager.GetString("NameData17A5A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A5B() As String
            Get
                Return ResourceManager.GetString("NameData17A5B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A5C() As String
            Get
                Return ResourceManager.GetString("NameData17A5C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A5D() As String
            Get
                Return ResourceManager.GetString("NameData17A5D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A5E() As String
            Get
                Return ResourceManager.GetString("NameData17A5E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A5F() As String
            Get
                Return ResourceManager.GetString("NameData17A5F", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A60() As String
            Get
                Return ResourceManager.GetString("NameData17A60", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A61() As String
            Get
                Return ResourceManager.GetString("NameData17A61", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A62() As String
            Get
                Return ResourceManager.GetString("NameData17A62", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A63() As String
            Get
                Return ResourceManager.GetString("NameData17A63", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A64() As String
            Get
                Return ResourceManager.GetString("NameData17A64", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A65() As String
            Get
                Return ResourceManager.GetString("NameData17A65", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A66() As String
            Get
                Return ResourceManager.GetString("NameData17A66", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A67() As String
            Get
                Return ResourceManager.GetString("NameData17A67", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A68() As String
            Get
                Return ResourceManager.GetString("NameData17A68", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A69() As String
            Get
                Return ResourceManager.GetString("NameData17A69", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A6A() As String
            Get
                Return ResourceManager.GetString("NameData17A6A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A6B() As String
            Get
                Return ResourceManager.GetString("NameData17A6B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A6C() As String
            Get
                Return ResourceManager.GetString("NameData17A6C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A6D() As String
            Get
                Return ResourceManager.GetString("NameData17A6D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A6E() As String
            Get
                Return ResourceManager.GetString("NameData17A6E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A6F() As String
            Get
                Return ResourceManager.GetString("NameData17A6F", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A70() As String
            Get
                Return ResourceManager.GetString("NameData17A70", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A71() As String
            Get
                Return ResourceManager.GetString("NameData17A71", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A72() As String
            Get
                Return ResourceManager.GetString("NameData17A72", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A73() As String
            Get
                Return ResourceManager.GetString("NameData17A73", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A74() As String
            Get
                Return ResourceManager.GetString("NameData17A74", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A75() As String
            Get
                Return ResourceManager.GetString("NameData17A75", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A76() As String
            Get
                Return ResourceManager.GetString("NameData17A76", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A77() As String
            Get
                Return ResourceManager.GetString("NameData17A77", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A78() As String
            Get
                Return ResourceManager.GetString("NameData17A78", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A79() As String
            Get
                Return ResourceManager.GetString("NameData17A79", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A7A() As String
            Get
                Return ResourceManager.GetString("NameData17A7A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A7B() As String
            Get
                Return ResourceManager.GetString("NameData17A7B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A7C() As String
            Get
                Return ResourceManager.GetString("NameData17A7C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A7D() As String
            Get
                Return ResourceManager.GetString("NameData17A7D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A7E() As String
            Get
                Return ResourceManager.GetString("NameData17A7E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A7F() As String
            Get
                Return ResourceManager.GetString("NameData17A7F", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A80() As String
            Get
                Return ResourceManager.GetString("NameData17A80", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A81() As String
            Get
                Return ResourceManager.GetString("NameData17A81", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A82() As String
            Get
                Return ResourceManager.GetString("NameData17A82", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A83() As String
            Get
                Return ResourceManager.GetString("NameData17A83", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A84() As String
            Get
                Return ResourceManager.GetString("NameData17A84", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A85() As String
            Get
                Return ResourceManager.GetString("NameData17A85", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A86() As String
            Get
                Return ResourceManager.GetString("NameData17A86", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A87() As String
            Get
                Return ResourceManager.GetString("NameData17A87", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A88() As String
            Get
                Return ResourceManager.GetString("NameData17A88", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A89() As String
            Get
                Return ResourceManager.GetString("NameData17A89", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A8A() As String
            Get
                Return ResourceManager.GetString("NameData17A8A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A8B() As String
            Get
                Return ResourceManager.GetString("NameData17A8B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A8C() As String
            Get
                Return ResourceManager.GetString("NameData17A8C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A8D() As String
            Get
                Return ResourceManager.GetString("NameData17A8D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A8E() As String
            Get
                Return ResourceManager.GetString("NameData17A8E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A8F() As String
            Get
                Return ResourceManager.GetString("NameData17A8F", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A90() As String
            Get
                Return ResourceManager.GetString("NameData17A90", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A91() As String
            Get
                Return ResourceManager.GetString("NameData17A91", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A92() As String
            Get
                Return ResourceManager.GetString("NameData17A92", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A93() As String
            Get
                Return ResourceManager.GetString("NameData17A93", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A94() As String
            Get
                Return ResourceManager.GetString("NameData17A94", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A95() As String
            Get
                Return ResourceManager.GetString("NameData17A95", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A96() As String
            Get
                Return ResourceManager.GetString("NameData17A96", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A97() As String
            Get
                Return ResourceManager.GetString("NameData17A97", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A98() As String
            Get
                Return ResourceManager.GetString("NameData17A98", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A99() As String
            Get
                Return ResourceManager.GetString("NameData17A99", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A9A() As String
            Get
                Return ResourceManager.GetString("NameData17A9A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A9B() As String
            Get
                Return ResourceManager.GetString("NameData17A9B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A9C() As String
            Get
                Return ResourceManager.GetString("NameData17A9C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A9D() As String
            Get
                Return ResourceManager.GetString("NameData17A9D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A9E() As String
            Get
                Return ResourceManager.GetString("NameData17A9E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17A9F() As String
            Get
                Return ResourceManager.GetString("NameData17A9F", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AA0() As String
            Get
                Return ResourceManager.GetString("NameData17AA0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AA1() As String
            Get
                Return ResourceManager.GetString("NameData17AA1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AA2() As String
            Get
                Return ResourceManager.GetString("NameData17AA2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AA3() As String
            Get
                Return ResourceManager.GetString("NameData17AA3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AA4() As String
            Get
                Return ResourceManager.GetString("NameData17AA4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AA5() As String
            Get
                Return ResourceManager.GetString("NameData17AA5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AA6() As String
            Get
                Return ResourceManager.GetString("NameData17AA6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AA7() As String
            Get
                Return ResourceManager.GetString("NameData17AA7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AA8() As String
            Get
                Return ResourceManager.GetString("NameData17AA8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AA9() As String
            Get
                Return ResourceManager.GetString("NameData17AA9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AAA() As String
            Get
                Return ResourceManager.GetString("NameData17AAA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AAB() As String
            Get
                Return ResourceManager.GetString("NameData17AAB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AAC() As String
            Get
                Return ResourceManager.GetString("NameData17AAC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AAD() As String
            Get
                Return ResourceManager.GetString("NameData17AAD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AAE() As String
            Get
                Return ResourceManager.GetString("NameData17AAE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AAF() As String
            Get
                Return ResourceManager.GetString("NameData17AAF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AB0() As String
            Get
                Return ResourceManager.GetString("NameData17AB0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AB1() As String
            Get
                Return ResourceManager.GetString("NameData17AB1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AB2() As String
            Get
                Return ResourceManager.GetString("NameData17AB2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AB3() As String
            Get
                Return ResourceManager.GetString("NameData17AB3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AB4() As String
            Get
                Return ResourceManager.GetString("NameData17AB4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AB5() As String
            Get
                Return ResourceManager.GetString("NameData17AB5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AB6() As String
            Get
                Return ResourceManager.GetString("NameData17AB6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AB7() As String
            Get
                Return ResourceManager.GetString("NameData17AB7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AB8() As String
            Get
                Return ResourceManager.GetString("NameData17AB8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AB9() As String
            Get
                Return ResourceManager.GetString("NameData17AB9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ABA() As String
            Get
                Return ResourceManager.GetString("NameData17ABA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ABB() As String
            Get
                Return ResourceManager.GetString("NameData17ABB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ABC() As String
            Get
                Return ResourceManager.GetString("NameData17ABC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ABD() As String
            Get
                Return ResourceManager.GetString("NameData17ABD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ABE() As String
            Get
                Return ResourceManager.GetString("NameData17ABE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ABF() As String
            Get
                Return ResourceManager.GetString("NameData17ABF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AC0() As String
            Get
                Return ResourceManager.GetString("NameData17AC0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AC1() As String
            Get
                Return ResourceManager.GetString("NameData17AC1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AC2() As String
            Get
                Return ResourceManager.GetString("NameData17AC2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AC3() As String
            Get
                Return ResourceManager.GetString("NameData17AC3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AC4() As String
            Get
                Return ResourceManager.GetString("NameData17AC4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AC5() As String
            Get
                Return ResourceManager.GetString("NameData17AC5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AC6() As String
            Get
                Return ResourceManager.GetString("NameData17AC6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AC7() As String
            Get
                Return ResourceManager.GetString("NameData17AC7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AC8() As String
            Get
                Return ResourceManager.GetString("NameData17AC8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AC9() As String
            Get
                Return ResourceManager.GetString("NameData17AC9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ACA() As String
            Get
                Return ResourceManager.GetString("NameData17ACA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ACB() As String
            Get
                Return ResourceManager.GetString("NameData17ACB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ACC() As String
            Get
                Return ResourceManager.GetString("NameData17ACC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ACD() As String
            Get
                Return ResourceManager.GetString("NameData17ACD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ACE() As String
            Get
                Return ResourceManager.GetString("NameData17ACE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ACF() As String
            Get
                Return ResourceManager.GetString("NameData17ACF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AD0() As String
            Get
                Return ResourceManager.GetString("NameData17AD0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AD1() As String
            Get
                Return ResourceManager.GetString("NameData17AD1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AD2() As String
            Get
                Return ResourceManager.GetString("NameData17AD2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AD3() As String
            Get
                Return ResourceManager.GetString("NameData17AD3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AD4() As String
            Get
                Return ResourceManager.GetString("NameData17AD4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AD5() As String
            Get
                Return ResourceManager.GetString("NameData17AD5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AD6() As String
            Get
                Return ResourceManager.GetString("NameData17AD6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AD7() As String
            Get
                Return ResourceManager.GetString("NameData17AD7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AD8() As String
            Get
                Return ResourceManager.GetString("NameData17AD8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17AD9() As String
            Get
                Return ResourceManager.GetString("NameData17AD9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ADA() As String
            Get
                Return ResourceManager.GetString("NameData17ADA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ADB() As String
            Get
                Return ResourceManager.GetString("NameData17ADB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ADC() As String
            Get
                Return ResourceManager.GetString("NameData17ADC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ADD() As String
            Get
                Return ResourceManager.GetString("NameData17ADD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ADE() As String
            Get
                Return ResourceManager.GetString("NameData17ADE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameData17ADF() As String
            Get
                Return ResourceManager.GetString("NameData17ADF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameNonData00000() As String
            Get
                Return ResourceManager.GetString("NameNonData00000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property NameNonData10000() As String
            Get
                Return ResourceManager.GetString("NameNonData10000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property OutputFuncSel00000() As String
            Get
                Return ResourceManager.GetString("OutputFuncSel00000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property OutputFuncSel00001() As String
            Get
                Return ResourceManager.GetString("OutputFuncSel00001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property OutputFuncSel00002() As String
            Get
                Return ResourceManager.GetString("OutputFuncSel00002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property OutputFuncSel10000() As String
            Get
                Return ResourceManager.GetString("OutputFuncSel10000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property OutputFuncSel10001() As String
            Get
                Return ResourceManager.GetString("OutputFuncSel10001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property OutputFuncSel10002() As String
            Get
                Return ResourceManager.GetString("OutputFuncSel10002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PassStr00000() As String
            Get
                Return ResourceManager.GetString("PassStr00000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PassStr00001() As String
            Get
                Return ResourceManager.GetString("PassStr00001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PassStr00002() As String
            Get
                Return ResourceManager.GetString("PassStr00002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PassStr00003() As String
            Get
                Return ResourceManager.GetString("PassStr00003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PassStr00004() As String
            Get
                Return ResourceManager.GetString("PassStr00004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PassStr10000() As String
            Get
                Return ResourceManager.GetString("PassStr10000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PassStr10001() As String
            Get
                Return ResourceManager.GetString("PassStr10001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PassStr10002() As String
            Get
                Return ResourceManager.GetString("PassStr10002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PassStr10003() As String
            Get
                Return ResourceManager.GetString("PassStr10003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PassStr10004() As String
            Get
                Return ResourceManager.GetString("PassStr10004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.Byte[] 类型的本地化资源。
        '''</summary>
        Public ReadOnly Property PepitaMT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("PepitaMT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid00000() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid00000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid00001() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid00001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid00002() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid00002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid00003() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid00003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid00004() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid00004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid00005() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid00005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid00006() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid00006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid00007() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid00007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid00008() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid00008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid00009() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid00009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid10000() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid10000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid10001() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid10001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid10002() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid10002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid10003() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid10003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid10004() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid10004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid10005() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid10005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid10006() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid10006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid10007() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid10007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid10008() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid10008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntBtnGrid10009() As String
            Get
                Return ResourceManager.GetString("PntBtnGrid10009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntFile00000() As String
            Get
                Return ResourceManager.GetString("PntFile00000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntFile00001() As String
            Get
                Return ResourceManager.GetString("PntFile00001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntFile00002() As String
            Get
                Return ResourceManager.GetString("PntFile00002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntFile10000() As String
            Get
                Return ResourceManager.GetString("PntFile10000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntFile10001() As String
            Get
                Return ResourceManager.GetString("PntFile10001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntFile10002() As String
            Get
                Return ResourceManager.GetString("PntFile10002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00000() As String
            Get
                Return ResourceManager.GetString("PntHead00000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00001() As String
            Get
                Return ResourceManager.GetString("PntHead00001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00002() As String
            Get
                Return ResourceManager.GetString("PntHead00002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00003() As String
            Get
                Return ResourceManager.GetString("PntHead00003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00004() As String
            Get
                Return ResourceManager.GetString("PntHead00004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00005() As String
            Get
                Return ResourceManager.GetString("PntHead00005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00006() As String
            Get
                Return ResourceManager.GetString("PntHead00006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00007() As String
            Get
                Return ResourceManager.GetString("PntHead00007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00008() As String
            Get
                Return ResourceManager.GetString("PntHead00008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00009() As String
            Get
                Return ResourceManager.GetString("PntHead00009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00010() As String
            Get
                Return ResourceManager.GetString("PntHead00010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00011() As String
            Get
                Return ResourceManager.GetString("PntHead00011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00012() As String
            Get
                Return ResourceManager.GetString("PntHead00012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00013() As String
            Get
                Return ResourceManager.GetString("PntHead00013", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00014() As String
            Get
                Return ResourceManager.GetString("PntHead00014", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00015() As String
            Get
                Return ResourceManager.GetString("PntHead00015", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00016() As String
            Get
                Return ResourceManager.GetString("PntHead00016", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00017() As String
            Get
                Return ResourceManager.GetString("PntHead00017", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00018() As String
            Get
                Return ResourceManager.GetString("PntHead00018", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00019() As String
            Get
                Return ResourceManager.GetString("PntHead00019", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead00020() As String
            Get
                Return ResourceManager.GetString("PntHead00020", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10000() As String
            Get
                Return ResourceManager.GetString("PntHead10000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10001() As String
            Get
                Return ResourceManager.GetString("PntHead10001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10002() As String
            Get
                Return ResourceManager.GetString("PntHead10002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10003() As String
            Get
                Return ResourceManager.GetString("PntHead10003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10004() As String
            Get
                Return ResourceManager.GetString("PntHead10004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10005() As String
            Get
                Return ResourceManager.GetString("PntHead10005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10006() As String
            Get
                Return ResourceManager.GetString("PntHead10006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10007() As String
            Get
                Return ResourceManager.GetString("PntHead10007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10008() As String
            Get
                Return ResourceManager.GetString("PntHead10008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10009() As String
            Get
                Return ResourceManager.GetString("PntHead10009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10010() As String
            Get
                Return ResourceManager.GetString("PntHead10010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10011() As String
            Get
                Return ResourceManager.GetString("PntHead10011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10012() As String
            Get
                Return ResourceManager.GetString("PntHead10012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10013() As String
            Get
                Return ResourceManager.GetString("PntHead10013", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10014() As String
            Get
                Return ResourceManager.GetString("PntHead10014", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10015() As String
            Get
                Return ResourceManager.GetString("PntHead10015", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10016() As String
            Get
                Return ResourceManager.GetString("PntHead10016", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10017() As String
            Get
                Return ResourceManager.GetString("PntHead10017", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10018() As String
            Get
                Return ResourceManager.GetString("PntHead10018", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10019() As String
            Get
                Return ResourceManager.GetString("PntHead10019", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查找 System.String 类型的本地化字符串。
        '''</summary>
        Public ReadOnly Property PntHead10020() As String
            Get
                Return ResourceManager.GetString("PntHead10020", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
