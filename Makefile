# Builds FenveVex, the stand-ins of stubs/ and the tests; "make test" also runs the tests under Mono,
# "make run DIR=folder" starts the program in the folder that holds the settings file.
STUBS := stubs/bin/libwinmm.so stubs/bin/libuser32.so
NUGET := $(shell dotnet nuget locals global-packages --list | sed 's/^[^:]*: *//')
XUNIT := $(NUGET)/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
MONO := LD_LIBRARY_PATH=$(CURDIR)/stubs/bin MONO_IOMAP=all mono
TESTS := $(MONO) $(XUNIT) tests/bin/Debug/FenveVex.Tests.dll -parallel none
DIR ?= .

.PHONY: all test run
all: $(STUBS)
	dotnet build src/FenveVex.vbproj
	dotnet build tests/FenveVex.Tests.vbproj

stubs/bin/lib%.so: stubs/%.c
	mkdir -p stubs/bin
	gcc -shared -fPIC -Wall -o $@ $<

# The tests need a window manager on the display: without an active window SendKeys goes nowhere.
test: all
ifdef DISPLAY
	$(TESTS)
else
	xvfb-run -a -s "-screen 0 1280x1024x24" sh -c 'openbox & sleep 1; $(TESTS)'
endif

run: all
ifdef DISPLAY
	cd $(DIR) && $(MONO) $(CURDIR)/src/bin/Debug/FenveVex.exe
else
	cd $(DIR) && xvfb-run -a -s "-screen 0 1280x1024x24" $(MONO) $(CURDIR)/src/bin/Debug/FenveVex.exe
endif
