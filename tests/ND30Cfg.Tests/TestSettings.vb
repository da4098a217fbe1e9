' The tests share the registry, the clipboard and Mono's one Windows Forms driver: run them one
' after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
