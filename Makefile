# make test: builds the program, its stand-ins and its tests, and runs every test under Xvfb.
# make run:  builds the program and its stand-ins and starts it under Mono.
RUNNER := $(or $(NUGET_PACKAGES),$(HOME)/.nuget/packages)/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
FTD2XX := stubs/ftd2xx/libftd2xx.so
export LD_LIBRARY_PATH := $(CURDIR)/stubs/ftd2xx

.PHONY: test run
test: $(FTD2XX)
	dotnet build tests/GPIOControl.Tests.vbproj
	timeout 900 xvfb-run -a mono $(RUNNER) tests/bin/Debug/net48/GPIOControl.Tests.dll -parallel none -noappdomain

run: $(FTD2XX)
	dotnet build src/GPIOControl.vbproj
	mono src/bin/Debug/net48/GPIOControl.exe

$(FTD2XX): stubs/ftd2xx/ftd2xx.c
	gcc -shared -fPIC -o $@ $<
