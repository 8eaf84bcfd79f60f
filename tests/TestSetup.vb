' The program keeps one shared connection and one set of settings, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
