' The windows are the program's default instances, which the tests share: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
