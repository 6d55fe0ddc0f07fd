# make test: builds the program, the stand-ins of stubs/ and the tests, then runs the tests.
# make run: starts the program under Mono on the display in $DISPLAY.
RUNNER = $(or $(NUGET_PACKAGES),$(HOME)/.nuget/packages)/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
RUNKEY = .mono/registry/CurrentUser/software/microsoft/windows/currentversion/run

stubs: stubs/user32.c
	gcc -shared -fPIC -o stubs/libuser32.so stubs/user32.c -lX11
	cp stubs/libuser32.so stubs/libuxtheme.so

build: stubs
	dotnet build tests

test: build
	export HOME=$$(mktemp -d) && mkdir -p $$HOME/$(RUNKEY) && LD_LIBRARY_PATH=$(CURDIR)/stubs \
		mono $(RUNNER) tests/bin/Debug/net48/AutoSaver.Tests.dll -noappdomain -parallel none

run: stubs
	dotnet build src
	mkdir -p $(HOME)/$(RUNKEY)
	LD_LIBRARY_PATH=$(CURDIR)/stubs mono src/bin/Debug/net48/AutoSaver.exe

.PHONY: stubs build test run
