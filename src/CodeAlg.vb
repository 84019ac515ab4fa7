' Declares one eagerly created public instance per object, grouped by a shared name prefix. Each
' group opens with a runF field whose name repeats the prefix, followed by runB, runT, runP,
' runTl, runRT, runMd or runLb fields under the same prefix. Every field is WithEvents, so
' procedures in this partial module can attach to their events with Handles clauses. All instances
' are built when the module's fields are initialized, so callers never have to create them first.
Partial Module CodeAlg
    ''' <summary>
    ''' Assigning another object or Nothing to this field, or to any WithEvents field here, moves
    ''' its Handles-based handlers to the new object, and the old instance stops reaching them.
    ''' </summary>
    Public WithEvents Окно10Окно10 As New runF
    Public WithEvents Окно10КнопкаОтели0 As New runB
    Public WithEvents Окно10КнопкаКарта0 As New runB
    Public WithEvents Окно10КнопкаИстория0 As New runB
    Public WithEvents Окно10Кнопка10 As New runB
    Public WithEvents Окно10Текст10 As New runT
    Public WithEvents Окно10Кнопкапрограмма0 As New runB
    ''' <summary>
    ''' Same layout as the group above: the runF field comes first, then the runB fields sharing its
    ''' prefix. Within this file, initializers run in declaration order, so this order is also the
    ''' order of creation.
    ''' </summary>
    Public WithEvents Окно20Окно20 As New runF
    Public WithEvents Окно20Кнопка_Зереннур0 As New runB
    Public WithEvents Окно20КнопкаСункар0 As New runB
    Public WithEvents Окно20КнопкаЗеренТур0 As New runB
    Public WithEvents Окно20КнопкаКарагайлы0 As New runB
    Public WithEvents Окно20КнопкаТулпар0 As New runB
    Public WithEvents Окно20КнопкаВосточная0 As New runB
    Public WithEvents Окно20КнопкаКалкаман0 As New runB
    Public WithEvents Окно20Кнопкамалиновый0 As New runB
    Public WithEvents ОкноЗеренНур0ОкноЗеренНур0 As New runF
    Public WithEvents ОкноЗеренНур0Панель_10 As New runP
    Public WithEvents ОкноЗеренНур0Таблица10 As New runTl
    Public WithEvents ОкноЗеренНур0Текстовый_документ10 As New runRT
    Public WithEvents ОкноЗеренНур0Текстовый_документ20 As New runRT
    Public WithEvents ОкноСункар0ОкноСункар0 As New runF
    Public WithEvents ОкноСункар0Текстовый_документ10 As New runRT
    Public WithEvents ОкноЗеренТур0ОкноЗеренТур0 As New runF
    Public WithEvents ОкноЗеренТур0Медиа10 As New runMd
    Public WithEvents ОкноЗеренТур0Текстовый_документ10 As New runRT
    Public WithEvents ОкноТулпар0ОкноТулпар0 As New runF
    Public WithEvents ОкноТулпар0Медиа10 As New runMd
    Public WithEvents ОкноТулпар0Текстовый_документ10 As New runRT
    Public WithEvents ОкноТулпар0Текстовый_документ20 As New runRT
    Public WithEvents ОкноВосточная0ОкноВосточная0 As New runF
    Public WithEvents ОкноВосточная0Текстовый_документ10 As New runRT
    Public WithEvents ОкноВосточная0Медиа10 As New runMd
    Public WithEvents ОкноКарагайлы0ОкноКарагайлы0 As New runF
    Public WithEvents ОкноКарагайлы0Медиа10 As New runMd
    Public WithEvents ОкноКарагайлы0Текстовый_документ10 As New runRT
    Public WithEvents ОкноКарагайлы0Текстовый_документ20 As New runRT
    Public WithEvents ОкноКалкаман0ОкноКалкаман0 As New runF
    Public WithEvents ОкноКалкаман0Медиа10 As New runMd
    Public WithEvents ОкноКалкаман0Текстовый_документ10 As New runRT
    Public WithEvents ОкноКалкаман0Текстовый_документ20 As New runRT
    Public WithEvents ОкноЗерендаистория0ОкноЗерендаистория0 As New runF
    Public WithEvents ОкноЗерендаистория0Текстовый_документ10 As New runRT
    Public WithEvents ОкноЗерендаистория0Медиа10 As New runMd
    Public WithEvents Окно30Окно30 As New runF
    Public WithEvents Окно30Медиа10 As New runMd
    Public WithEvents ОкнооПРОГРАММЕ0ОкнооПРОГРАММЕ0 As New runF
    Public WithEvents ОкнооПРОГРАММЕ0Надпись10 As New runLb
    Public WithEvents ОкноМалиновый0ОкноМалиновый0 As New runF
    Public WithEvents ОкноМалиновый0Медиа10 As New runMd
    Public WithEvents ОкноМалиновый0Текстовый_документ10 As New runRT
    Public WithEvents ОкноМалиновый0Текстовый_документ20 As New runRT

    ''' <summary>
    ''' Unlike the groups above, this runF field is paired with PoleznieObj instances, each given a
    ''' string built from its field name rather than a parameterless New.
    ''' </summary>
    Public WithEvents _Полезные_объекты0_Полезные_объекты0 As New runF
    Public WithEvents _Полезные_объекты0_Экран0 As New PoleznieObj("_Экран")
    ''' <summary>
    ''' Drop the group prefix and the trailing 0, then turn the remaining underscores into spaces.
    ''' For example, _Файлы_и_папки0 gives "_Файлы и папки". Keep this pattern when adding entries,
    ''' since the string is the only value passed to the constructor.
    ''' </summary>
    Public WithEvents _Полезные_объекты0_Файлы_и_папки0 As New PoleznieObj("_Файлы и папки")
    Public WithEvents _Полезные_объекты0_Прерывания0 As New PoleznieObj("_Прерывания")
    Public WithEvents _Полезные_объекты0_Система0 As New PoleznieObj("_Система")
    Public WithEvents _Полезные_объекты0_Реестр0 As New PoleznieObj("_Реестр")
    Public WithEvents _Полезные_объекты0_Вызвать_событие0 As New PoleznieObj("_Вызвать событие")
    Public WithEvents _Полезные_объекты0_Текст0 As New PoleznieObj("_Текст")
    Public WithEvents _Полезные_объекты0_Показать_сообщение0 As New PoleznieObj("_Показать сообщение")
    Public WithEvents _Полезные_объекты0_Дата0 As New PoleznieObj("_Дата")
    Public WithEvents _Полезные_объекты0_Расширенные_возможности0 As New PoleznieObj("_Расширенные возможности")
End Module
