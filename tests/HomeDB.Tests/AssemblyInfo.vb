' Windows Forms under Mono runs on one thread: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
