' The tests share the host's one store: run them one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
