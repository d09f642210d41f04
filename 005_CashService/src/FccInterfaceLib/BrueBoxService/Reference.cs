namespace FccInterfaceLib.BrueBoxService {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.glory.co.jp/bruebox.xsd")]
    public class RCW50RomVerType : object, System.ComponentModel.INotifyPropertyChanged {
        
        private string mAIN_TOTAL_VERSIONField;
        
        private string mAIN_FW_VERSIONField;
        
        private string mAIN_FPGA_VERSIONField;
        
        private string rECOGNITION_UNIT_VERSIONField;
        
        private string rECOGNITION_UNIT_TEMPLATE_NATION_CODEField;
        
        private string rECOGNITION_UNIT_TEMPLATE_VERSIONField;
        
        private string dEVICE_SERIAL_NUMBERField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string MAIN_TOTAL_VERSION {
            get {
                return this.mAIN_TOTAL_VERSIONField;
            }
            set {
                this.mAIN_TOTAL_VERSIONField = value;
                this.RaisePropertyChanged("MAIN_TOTAL_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string MAIN_FW_VERSION {
            get {
                return this.mAIN_FW_VERSIONField;
            }
            set {
                this.mAIN_FW_VERSIONField = value;
                this.RaisePropertyChanged("MAIN_FW_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string MAIN_FPGA_VERSION {
            get {
                return this.mAIN_FPGA_VERSIONField;
            }
            set {
                this.mAIN_FPGA_VERSIONField = value;
                this.RaisePropertyChanged("MAIN_FPGA_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string RECOGNITION_UNIT_VERSION {
            get {
                return this.rECOGNITION_UNIT_VERSIONField;
            }
            set {
                this.rECOGNITION_UNIT_VERSIONField = value;
                this.RaisePropertyChanged("RECOGNITION_UNIT_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string RECOGNITION_UNIT_TEMPLATE_NATION_CODE {
            get {
                return this.rECOGNITION_UNIT_TEMPLATE_NATION_CODEField;
            }
            set {
                this.rECOGNITION_UNIT_TEMPLATE_NATION_CODEField = value;
                this.RaisePropertyChanged("RECOGNITION_UNIT_TEMPLATE_NATION_CODE");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string RECOGNITION_UNIT_TEMPLATE_VERSION {
            get {
                return this.rECOGNITION_UNIT_TEMPLATE_VERSIONField;
            }
            set {
                this.rECOGNITION_UNIT_TEMPLATE_VERSIONField = value;
                this.RaisePropertyChanged("RECOGNITION_UNIT_TEMPLATE_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string DEVICE_SERIAL_NUMBER {
            get {
                return this.dEVICE_SERIAL_NUMBERField;
            }
            set {
                this.dEVICE_SERIAL_NUMBERField = value;
                this.RaisePropertyChanged("DEVICE_SERIAL_NUMBER");
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.glory.co.jp/bruebox.xsd")]
    public class RBW50RomVerType : object, System.ComponentModel.INotifyPropertyChanged {
        
        private string mAIN_TOTAL_VERSIONField;
        
        private string mAIN_FW_VERSIONField;
        
        private string mAIN_FPGA_VERSIONField;
        
        private string bV_TOTAL_VERSION1Field;
        
        private string bV_TOTAL_VERSION2_NATION_CODEField;
        
        private string bV_TOTAL_VERSION2_DETAIL_INFField;
        
        private string bV_TOTAL_VERSION2_TEMPLATEField;
        
        private string bV_MAIN_CPU_IPL_VERSIONField;
        
        private string bV_UNIT_IDField;
        
        private string bV_UNIT_TOTAL_VERSIONField;
        
        private string bV_UNIT_FUNCTION_VERSIONField;
        
        private string bV_TEMPLATE_LOGICAL_VERSIONField;
        
        private string bV_MODEL_CODEField;
        
        private string dEVICE_SERIAL_NUMBERField;
        
        private string hARDWARE_REVISIONField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string MAIN_TOTAL_VERSION {
            get {
                return this.mAIN_TOTAL_VERSIONField;
            }
            set {
                this.mAIN_TOTAL_VERSIONField = value;
                this.RaisePropertyChanged("MAIN_TOTAL_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string MAIN_FW_VERSION {
            get {
                return this.mAIN_FW_VERSIONField;
            }
            set {
                this.mAIN_FW_VERSIONField = value;
                this.RaisePropertyChanged("MAIN_FW_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string MAIN_FPGA_VERSION {
            get {
                return this.mAIN_FPGA_VERSIONField;
            }
            set {
                this.mAIN_FPGA_VERSIONField = value;
                this.RaisePropertyChanged("MAIN_FPGA_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string BV_TOTAL_VERSION1 {
            get {
                return this.bV_TOTAL_VERSION1Field;
            }
            set {
                this.bV_TOTAL_VERSION1Field = value;
                this.RaisePropertyChanged("BV_TOTAL_VERSION1");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string BV_TOTAL_VERSION2_NATION_CODE {
            get {
                return this.bV_TOTAL_VERSION2_NATION_CODEField;
            }
            set {
                this.bV_TOTAL_VERSION2_NATION_CODEField = value;
                this.RaisePropertyChanged("BV_TOTAL_VERSION2_NATION_CODE");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string BV_TOTAL_VERSION2_DETAIL_INF {
            get {
                return this.bV_TOTAL_VERSION2_DETAIL_INFField;
            }
            set {
                this.bV_TOTAL_VERSION2_DETAIL_INFField = value;
                this.RaisePropertyChanged("BV_TOTAL_VERSION2_DETAIL_INF");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string BV_TOTAL_VERSION2_TEMPLATE {
            get {
                return this.bV_TOTAL_VERSION2_TEMPLATEField;
            }
            set {
                this.bV_TOTAL_VERSION2_TEMPLATEField = value;
                this.RaisePropertyChanged("BV_TOTAL_VERSION2_TEMPLATE");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string BV_MAIN_CPU_IPL_VERSION {
            get {
                return this.bV_MAIN_CPU_IPL_VERSIONField;
            }
            set {
                this.bV_MAIN_CPU_IPL_VERSIONField = value;
                this.RaisePropertyChanged("BV_MAIN_CPU_IPL_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string BV_UNIT_ID {
            get {
                return this.bV_UNIT_IDField;
            }
            set {
                this.bV_UNIT_IDField = value;
                this.RaisePropertyChanged("BV_UNIT_ID");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string BV_UNIT_TOTAL_VERSION {
            get {
                return this.bV_UNIT_TOTAL_VERSIONField;
            }
            set {
                this.bV_UNIT_TOTAL_VERSIONField = value;
                this.RaisePropertyChanged("BV_UNIT_TOTAL_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public string BV_UNIT_FUNCTION_VERSION {
            get {
                return this.bV_UNIT_FUNCTION_VERSIONField;
            }
            set {
                this.bV_UNIT_FUNCTION_VERSIONField = value;
                this.RaisePropertyChanged("BV_UNIT_FUNCTION_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string BV_TEMPLATE_LOGICAL_VERSION {
            get {
                return this.bV_TEMPLATE_LOGICAL_VERSIONField;
            }
            set {
                this.bV_TEMPLATE_LOGICAL_VERSIONField = value;
                this.RaisePropertyChanged("BV_TEMPLATE_LOGICAL_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string BV_MODEL_CODE {
            get {
                return this.bV_MODEL_CODEField;
            }
            set {
                this.bV_MODEL_CODEField = value;
                this.RaisePropertyChanged("BV_MODEL_CODE");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string DEVICE_SERIAL_NUMBER {
            get {
                return this.dEVICE_SERIAL_NUMBERField;
            }
            set {
                this.dEVICE_SERIAL_NUMBERField = value;
                this.RaisePropertyChanged("DEVICE_SERIAL_NUMBER");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public string HARDWARE_REVISION {
            get {
                return this.hARDWARE_REVISIONField;
            }
            set {
                this.hARDWARE_REVISIONField = value;
                this.RaisePropertyChanged("HARDWARE_REVISION");
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.glory.co.jp/bruebox.xsd")]
    public class RCW100RomVerType : object, System.ComponentModel.INotifyPropertyChanged {
        
        private string cV_APField;
        
        private string cV_COUNTRYField;
        
        private string mAIN_APField;
        
        private string sPEC_INFOField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string CV_AP {
            get {
                return this.cV_APField;
            }
            set {
                this.cV_APField = value;
                this.RaisePropertyChanged("CV_AP");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string CV_COUNTRY {
            get {
                return this.cV_COUNTRYField;
            }
            set {
                this.cV_COUNTRYField = value;
                this.RaisePropertyChanged("CV_COUNTRY");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string MAIN_AP {
            get {
                return this.mAIN_APField;
            }
            set {
                this.mAIN_APField = value;
                this.RaisePropertyChanged("MAIN_AP");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string SPEC_INFO {
            get {
                return this.sPEC_INFOField;
            }
            set {
                this.sPEC_INFOField = value;
                this.RaisePropertyChanged("SPEC_INFO");
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.glory.co.jp/bruebox.xsd")]
    public class RBW150RomVerType : object, System.ComponentModel.INotifyPropertyChanged {
        
        private string uP_TOTAL_VERSIONField;
        
        private string uP_FW_VERSIONField;
        
        private string uP_CPLD_VERSIONField;
        
        private string uP_FPGA_VERSIONField;
        
        private string lOW_TOTAL_VERSIONField;
        
        private string lOW_FW_VERSIONField;
        
        private string lOW_CPLD_VERSIONField;
        
        private string lOW_FPGA_VERSIONField;
        
        private string bV_TOTAL_VERSION1Field;
        
        private string bV_TOTAL_VERSION2_NATION_CODEField;
        
        private string bV_TOTAL_VERSION2_DETAIL_INFField;
        
        private string bV_TOTAL_VERSION2_TEMPLATEField;
        
        private string bV_MAIN_CPU_IPL_VERSIONField;
        
        private string bV_UNIT_IDField;
        
        private string bV_UNIT_TOTAL_VERSIONField;
        
        private string bV_UNIT_FUNCTION_VERSIONField;
        
        private string bV_TEMPLATE_LOGICAL_VERSIONField;
        
        private string bV_MODEL_CODEField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string UP_TOTAL_VERSION {
            get {
                return this.uP_TOTAL_VERSIONField;
            }
            set {
                this.uP_TOTAL_VERSIONField = value;
                this.RaisePropertyChanged("UP_TOTAL_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string UP_FW_VERSION {
            get {
                return this.uP_FW_VERSIONField;
            }
            set {
                this.uP_FW_VERSIONField = value;
                this.RaisePropertyChanged("UP_FW_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string UP_CPLD_VERSION {
            get {
                return this.uP_CPLD_VERSIONField;
            }
            set {
                this.uP_CPLD_VERSIONField = value;
                this.RaisePropertyChanged("UP_CPLD_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string UP_FPGA_VERSION {
            get {
                return this.uP_FPGA_VERSIONField;
            }
            set {
                this.uP_FPGA_VERSIONField = value;
                this.RaisePropertyChanged("UP_FPGA_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string LOW_TOTAL_VERSION {
            get {
                return this.lOW_TOTAL_VERSIONField;
            }
            set {
                this.lOW_TOTAL_VERSIONField = value;
                this.RaisePropertyChanged("LOW_TOTAL_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string LOW_FW_VERSION {
            get {
                return this.lOW_FW_VERSIONField;
            }
            set {
                this.lOW_FW_VERSIONField = value;
                this.RaisePropertyChanged("LOW_FW_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string LOW_CPLD_VERSION {
            get {
                return this.lOW_CPLD_VERSIONField;
            }
            set {
                this.lOW_CPLD_VERSIONField = value;
                this.RaisePropertyChanged("LOW_CPLD_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string LOW_FPGA_VERSION {
            get {
                return this.lOW_FPGA_VERSIONField;
            }
            set {
                this.lOW_FPGA_VERSIONField = value;
                this.RaisePropertyChanged("LOW_FPGA_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string BV_TOTAL_VERSION1 {
            get {
                return this.bV_TOTAL_VERSION1Field;
            }
            set {
                this.bV_TOTAL_VERSION1Field = value;
                this.RaisePropertyChanged("BV_TOTAL_VERSION1");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string BV_TOTAL_VERSION2_NATION_CODE {
            get {
                return this.bV_TOTAL_VERSION2_NATION_CODEField;
            }
            set {
                this.bV_TOTAL_VERSION2_NATION_CODEField = value;
                this.RaisePropertyChanged("BV_TOTAL_VERSION2_NATION_CODE");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public string BV_TOTAL_VERSION2_DETAIL_INF {
            get {
                return this.bV_TOTAL_VERSION2_DETAIL_INFField;
            }
            set {
                this.bV_TOTAL_VERSION2_DETAIL_INFField = value;
                this.RaisePropertyChanged("BV_TOTAL_VERSION2_DETAIL_INF");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string BV_TOTAL_VERSION2_TEMPLATE {
            get {
                return this.bV_TOTAL_VERSION2_TEMPLATEField;
            }
            set {
                this.bV_TOTAL_VERSION2_TEMPLATEField = value;
                this.RaisePropertyChanged("BV_TOTAL_VERSION2_TEMPLATE");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string BV_MAIN_CPU_IPL_VERSION {
            get {
                return this.bV_MAIN_CPU_IPL_VERSIONField;
            }
            set {
                this.bV_MAIN_CPU_IPL_VERSIONField = value;
                this.RaisePropertyChanged("BV_MAIN_CPU_IPL_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string BV_UNIT_ID {
            get {
                return this.bV_UNIT_IDField;
            }
            set {
                this.bV_UNIT_IDField = value;
                this.RaisePropertyChanged("BV_UNIT_ID");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public string BV_UNIT_TOTAL_VERSION {
            get {
                return this.bV_UNIT_TOTAL_VERSIONField;
            }
            set {
                this.bV_UNIT_TOTAL_VERSIONField = value;
                this.RaisePropertyChanged("BV_UNIT_TOTAL_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public string BV_UNIT_FUNCTION_VERSION {
            get {
                return this.bV_UNIT_FUNCTION_VERSIONField;
            }
            set {
                this.bV_UNIT_FUNCTION_VERSIONField = value;
                this.RaisePropertyChanged("BV_UNIT_FUNCTION_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public string BV_TEMPLATE_LOGICAL_VERSION {
            get {
                return this.bV_TEMPLATE_LOGICAL_VERSIONField;
            }
            set {
                this.bV_TEMPLATE_LOGICAL_VERSIONField = value;
                this.RaisePropertyChanged("BV_TEMPLATE_LOGICAL_VERSION");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=17)]
        public string BV_MODEL_CODE {
            get {
                return this.bV_MODEL_CODEField;
            }
            set {
                this.bV_MODEL_CODEField = value;
                this.RaisePropertyChanged("BV_MODEL_CODE");
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="http://www.glory.co.jp/bruebox.xsd")]
    public class RBW100HVE200RomVerType : object, System.ComponentModel.INotifyPropertyChanged {
        
        private string bV_GENERAL1Field;
        
        private string bV_GENERAL2Field;
        
        private string iPLField;
        
        private string bV_APField;
        
        private string bV_SNAPField;
        
        private string fPGAField;
        
        private string bV_PARAM1Field;
        
        private string bV_PARAM2Field;
        
        private string bV_SETTINGVALUEField;
        
        private string uN_OPALL1Field;
        
        private string uN_OPALL2Field;
        
        private string uN_GENERALField;
        
        private string uN_FUNCField;
        
        private string uN_CCField;
        
        private string uN_CMBField;
        
        private string mAIN_APField;
        
        private string cOLLECT_SERIALField;
        
        private string sPEC_INFOField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string BV_GENERAL1 {
            get {
                return this.bV_GENERAL1Field;
            }
            set {
                this.bV_GENERAL1Field = value;
                this.RaisePropertyChanged("BV_GENERAL1");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string BV_GENERAL2 {
            get {
                return this.bV_GENERAL2Field;
            }
            set {
                this.bV_GENERAL2Field = value;
                this.RaisePropertyChanged("BV_GENERAL2");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string IPL {
            get {
                return this.iPLField;
            }
            set {
                this.iPLField = value;
                this.RaisePropertyChanged("IPL");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string BV_AP {
            get {
                return this.bV_APField;
            }
            set {
                this.bV_APField = value;
                this.RaisePropertyChanged("BV_AP");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string BV_SNAP {
            get {
                return this.bV_SNAPField;
            }
            set {
                this.bV_SNAPField = value;
                this.RaisePropertyChanged("BV_SNAP");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string FPGA {
            get {
                return this.fPGAField;
            }
            set {
                this.fPGAField = value;
                this.RaisePropertyChanged("FPGA");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public string BV_PARAM1 {
            get {
                return this.bV_PARAM1Field;
            }
            set {
                this.bV_PARAM1Field = value;
                this.RaisePropertyChanged("BV_PARAM1");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public string BV_PARAM2 {
            get {
                return this.bV_PARAM2Field;
            }
            set {
                this.bV_PARAM2Field = value;
                this.RaisePropertyChanged("BV_PARAM2");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public string BV_SETTINGVALUE {
            get {
                return this.bV_SETTINGVALUEField;
            }
            set {
                this.bV_SETTINGVALUEField = value;
                this.RaisePropertyChanged("BV_SETTINGVALUE");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=9)]
        public string UN_OPALL1 {
            get {
                return this.uN_OPALL1Field;
            }
            set {
                this.uN_OPALL1Field = value;
                this.RaisePropertyChanged("UN_OPALL1");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=10)]
        public string UN_OPALL2 {
            get {
                return this.uN_OPALL2Field;
            }
            set {
                this.uN_OPALL2Field = value;
                this.RaisePropertyChanged("UN_OPALL2");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=11)]
        public string UN_GENERAL {
            get {
                return this.uN_GENERALField;
            }
            set {
                this.uN_GENERALField = value;
                this.RaisePropertyChanged("UN_GENERAL");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=12)]
        public string UN_FUNC {
            get {
                return this.uN_FUNCField;
            }
            set {
                this.uN_FUNCField = value;
                this.RaisePropertyChanged("UN_FUNC");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=13)]
        public string UN_CC {
            get {
                return this.uN_CCField;
            }
            set {
                this.uN_CCField = value;
                this.RaisePropertyChanged("UN_CC");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=14)]
        public string UN_CMB {
            get {
                return this.uN_CMBField;
            }
            set {
                this.uN_CMBField = value;
                this.RaisePropertyChanged("UN_CMB");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=15)]
        public string MAIN_AP {
            get {
                return this.mAIN_APField;
            }
            set {
                this.mAIN_APField = value;
                this.RaisePropertyChanged("MAIN_AP");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=16)]
        public string COLLECT_SERIAL {
            get {
                return this.cOLLECT_SERIALField;
            }
            set {
                this.cOLLECT_SERIALField = value;
                this.RaisePropertyChanged("COLLECT_SERIAL");
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=17)]
        public string SPEC_INFO {
            get {
                return this.sPEC_INFOField;
            }
            set {
                this.sPEC_INFOField = value;
                this.RaisePropertyChanged("SPEC_INFO");
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
