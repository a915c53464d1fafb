' The tests share one database and the program's default forms, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
