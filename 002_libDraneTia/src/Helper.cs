using System.Windows.Forms;
using log4net;
using System.Security;
using System.Security.Principal;
using Microsoft.Win32;
using System.Resources;
using System.Security.Cryptography;
using libDraneTia.ResidentKioskSvc;
using System.ServiceModel;
using System.ServiceModel.Description;

namespace libDraneTia
{
}
