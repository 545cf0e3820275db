# Stands for the seller's FTP server: Debian's pyftpdlib on 127.0.0.1:2121, user "username",
# password "password", serving the folder given as the argument. Its handler is pyftpdlib's own,
# but for SIZE, which it answers in either transfer type, as servers such as IIS's do.
import sys
from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer


class Handler(FTPHandler):
    def ftp_SIZE(self, path):
        kept, self._current_type = self._current_type, "i"
        try:
            FTPHandler.ftp_SIZE(self, path)
        finally:
            self._current_type = kept


Handler.authorizer = DummyAuthorizer()
Handler.authorizer.add_user("username", "password", sys.argv[1], perm="elradfmwMT")
FTPServer(("127.0.0.1", 2121), Handler).serve_forever()
