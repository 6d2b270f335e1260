''' <summary>
''' Maps English interface labels to Chinese display text through one shared dictionary, which is
''' built when the class is first used.
''' </summary>
Public Class Chinese
    ''' <summary>
    ''' Keys are compared exactly and case-sensitively. Reading an absent key through the indexer
    ''' throws KeyNotFoundException, and a repeated key in the initializer would throw
    ''' ArgumentException when the type initializes.
    ''' </summary>
    Public Shared Localize As New Dictionary(Of String,String) From {
   {"Start Launcher","启动启动器"},
   {"Start Game","启动游戏"},
   {"Start Game Without CC","无自定义启动游戏"},
   {"EP","拓展包"},
   {"SP","物品包"},
   {"Game Control","游戏控制"},
   {"User Profile Control","用户资料控制"},
   {"Save Profile","保存资料"},
   {"Load Profile","载入资料"},
   {"Load Profile From Save","载入存档资料"},
   {"Ambitions","梦想起飞"},
   {"Generations","花样年华"},
   {"World Adventures","世界冒险"},
   {"Late Night","夜店人生"},
   {"Showtime","表演时刻"},
   {"Pets","完美宠物"},
   {"Supernatural","超自然"},
   {"Seasons","春夏秋冬"},
   {"University Life","大学生活"},
   {"Island Paradise","天堂岛"},
   {"High-End Loft","顶级奢华"},
   {"Fast Lane","欲望街车"},
   {"Outdoor Living","休闲生活"},
   {"Town Life","摩登生活"},
   {"Master Suite","主卧室"},
   {"Katy Perry","凯蒂佩里"},
   {"Diesel","迪赛生活"},
   {"Exit","退出"}
 } 
End Class
