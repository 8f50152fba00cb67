# make deps: what the program, its stand-ins and the tests need (Debian packages, as root).
# make test: builds everything and runs all tests (needs an X display: .ci/run starts Xvfb).
# make run:  builds everything and starts MousePad on the X display in $DISPLAY.
BUILD := $(CURDIR)/build
HOST := PATH="$(CURDIR)/stubs:$$PATH" MONO_IOMAP=all ALSA_CONFIG_PATH="$(CURDIR)/stubs/asound.conf" FONTCONFIG_FILE="$(CURDIR)/stubs/fonts.conf"

deps:
	apt-get update -q
	DEBIAN_FRONTEND=noninteractive apt-get install -y -q mono-complete xvfb libx11-dev libxtst-dev xdotool openbox \
		cups-daemon cups-client printer-driver-cups-pdf fonts-dejavu-core fonts-liberation2

build:
	dotnet build src/MousePad.vbproj
	dotnet build stubs/res/res.vbproj
	chmod +x $(BUILD)/res.exe
	gcc -shared -fPIC -o $(BUILD)/libuser32.so stubs/user32.c -lX11 -lXtst

# The printer stand-in: a CUPS queue "PDF" on the cups-pdf backend, made the default.
printer:
	pgrep -x cupsd >/dev/null || cupsd
	lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
	lpadmin -d PDF

test: build printer
	$(HOST) dotnet test tests/MousePad.Tests.vbproj

run: build printer
	cd $(BUILD) && $(HOST) mono MousePad.exe

.PHONY: deps build printer test run
