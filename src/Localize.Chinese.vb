' Supplies the Chinese message table that Localize.L consults when the registry locale is exactly
' "zh-TW". L tests for the key first and otherwise returns the English text unchanged.
Partial Public Class Localize
  ''' <summary>
  ''' Because this class is nested, the bare name Chinese inside Localize resolves here rather than
  ''' to the top-level class.
  ''' </summary>
  Protected Friend Class Chinese
    
    ''' <summary>
    ''' Keys are whole English sentences and must match the caller's argument character for
    ''' character, including punctuation, or L falls back to the English text.
    ''' </summary>
    Public Shared Localize as New Dictionary(Of String,String) from {
   {"Please install The Sims 3","请安装模拟人生3"},
   {"I detect that your game is running. Pease close the game and reopen me.","我发现你的游戏还在运行，请关掉游戏再启动我"},
   {"Hello guy!","嘿，伙计！!"},
   {"I detect that you have already open me.","我发现你已经运行一个我了"},
   {"Please choose the place to save your game profile","请选择一个文件夹来保存您的资料配置文件"},
   {"Profile has been successfully saved!","资料成功保存"},
   {"Please choose the game profile to load","请选择即将加载的资料"},
   {"Profile has been successfully loaded!","资料成功载入！"},
   {"Your user name is different from the profile's. Are you sure to continue?","您的用户名和资料里的不匹配，您确定要继续吗？"},
   {"Attention","请注意"},
   {"If you choose this mode, all custom content you install during playing time will be lost. Are you sure to continue?","如果您选择以这种方式加载，所有在运行期间安装的商店用品将无效，您确定继续吗？"},
   {"Please choose your save folder","请选择您的存档文件"},
   {"Save has been successfully loaded!","存档资料成功载入！"},
   {"This folder doesn't have a proper config. Are you choosing wrong folder?","这个文件夹不是有效的可识别存档文件夹。您选对了吗？"}
  }

  End Class
End Class
