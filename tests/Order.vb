' The tests share one running site and database, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
