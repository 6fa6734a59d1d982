# Builds every part, puts the sound stand-in (stubs/winmm) beside the program and its tests, and
# runs each test assembly under Mono from its own build output, where languageConfig/ lies.
OUT = bin/Release/net48
APP = 003_TEMPerNTC/src/$(OUT)
TESTS = 001_TeeChart5VBCtl/tests/$(OUT)/TeeChart5VBCtl.Tests.dll \
        002_AxTeeChart5VBCtl/tests/$(OUT)/AxTeeChart5VBCtl.Tests.dll \
        003_TEMPerNTC/tests/$(OUT)/TEMPerNTC.Tests.dll
export MONO_IOMAP = all

build:
	dotnet build TEMPerNTC.slnx -c Release
	gcc -shared -fPIC -o $(APP)/libwinmm.so stubs/winmm/winmm.c
	cp $(APP)/libwinmm.so 003_TEMPerNTC/tests/$(OUT)/

# -noshadow keeps the test assemblies where they are, so that Mono finds libwinmm.so beside them.
test: build
	for dll in $(TESTS); do (cd $$(dirname $$dll) && mono xunit.console.exe $$(basename $$dll) -noshadow) || exit 1; done

run: build
	cd $(APP) && mono TEMPerNTC.exe

.PHONY: build test run
