''' <summary>
''' Maps the English interface labels to the English text shown for them, using the same label keys
''' as the other top-level language tables.
''' </summary>
Public Class English
    ''' <summary>
    ''' Most values equal their keys, but a few headings are renamed: "EP" yields "Extensions", "SP"
    ''' yields "Kits", and "University Life" shortens to "University". So labels still need this
    ''' lookup even when the language is English.
    ''' </summary>
    Public Shared Localize As New Dictionary(Of String,String) From {
   {"Start Launcher","Start Launcher"},
   {"Start Game","Start Game"},
   {"Start Game Without CC","Start Game Without CC"},
   {"EP","Extensions"},
   {"SP","Kits"},
   {"Game Control","Game Control"},
   {"User Profile Control","User Profile Control"},
   {"Save Profile","Save Profile"},
   {"Load Profile","Load Profile"},
   {"Load Profile From Save","Load Profile From Save"},
   {"Ambitions","Ambitions"},
   {"Generations","Generations"},
   {"World Adventures","World Adventures"},
   {"Late Night","Late Night"},
   {"Showtime","Showtime"},
   {"Pets","Pets"},
   {"Supernatural","Supernatural"},
   {"Seasons","Seasons"},
   {"University Life","University"},
   {"Island Paradise","Island Paradise"},
   {"High-End Loft","High-End Loft"},
   {"Fast Lane","Fast Lane"},
   {"Outdoor Living","Outdoor Living"},
   {"Town Life","Town Life"},
   {"Master Suite","Master Suite"},
   {"Katy Perry","Katy Perry"},
   {"Diesel","Diesel"},
   {"Exit","Exit"}
 } 
End Class
