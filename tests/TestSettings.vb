' Forms under Mono share one X display: the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
