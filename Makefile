# make test: builds the program, the stand-ins and the tests, then runs the tests under Xvfb, with a
# home of their own (build/home) that holds the Desktop folder Mono's file dialogs open in.
# make run: builds and starts the program from build/, the folder that holds Binaries\.
NUGET := $(shell dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
XVFB := $(if $(DISPLAY),,xvfb-run -a)

test:
	dotnet build tests/Tests.vbproj
	rm -rf build/home && mkdir -p build/home/Desktop
	cd build && $(XVFB) env HOME=$$PWD/home LD_PRELOAD=$$PWD/libwinpath.so mono $(NUGET)xunit.runner.console/2.9.3/tools/net48/xunit.console.exe Tests.dll -noshadow

run:
	dotnet build src/PES2013SoundMasterv2.vbproj
	cd build && $(XVFB) env LD_PRELOAD=$$PWD/libwinpath.so mono PES2013SoundMasterv2.exe

.PHONY: test run
