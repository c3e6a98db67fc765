/*
 * Declares only enumerations, each member with an explicit integer value, so code that stores or
 * exchanges these values depends on the numbers rather than the names. Several enums start at 1,
 * so their default value of 0 matches no member. eSMSReqFeatures and eSMSCallbackType hold values
 * that combine bitwise, and eSMSSendQueue gives two names one number.
 */
namespace SMS_COMAPILib
{
    
    public enum eOTAPPPLoginType
    {
        
        OTA_PPP_LOGIN_NOT_SET = 0,
        
        OTA_PPP_LOGIN_AUTO = 1,
        
        OTA_PPP_LOGIN_MANUAL = 2,
    }
    
    /// <summary>
    /// Members are numbered 0 to 3, not with the port numbers in their names, so (int)OTA_PORT_9200
    /// is 0, not 9200.
    /// </summary>
    public enum eOTAPort
    {
        
        OTA_PORT_9200 = 0,
        
        OTA_PORT_9201 = 1,
        
        OTA_PORT_9202 = 2,
        
        OTA_PORT_9203 = 3,
    }
    
    public enum eOTAProxyLoginType
    {
        
        OTA_PROXY_LOGIN_NOT_SET = 0,
        
        OTA_PROXY_LOGIN_AUTO = 1,
        
        OTA_PROXY_LOGIN_MANUAL = 2,
    }
    
    public enum eOTAProxyType
    {
        
        OTA_PROXY_TYPE_NOT_SET = 0,
        
        OTA_PROXY_TYPE_MSISDN = 1,
        
        OTA_PROXY_TYPE_IPV4 = 2,
    }
    
    /// <summary>
    /// No member has value 0, so default(eOTAType) or an unset field is not a defined name, and
    /// Enum.IsDefined returns false for it.
    /// </summary>
    public enum eOTAType
    {
        
        OTA_TYPE_SETTINGS = 1,
        
        OTA_TYPE_BOOKMARK = 2,
    }
    
    public enum eSMSAPIorCLI_ID
    {
        
        SMS_API_ID = 1,
        
        SMS_CLI_ID = 2,
    }
    
    /// <summary>
    /// SMS_CALLBACK_BOTH equals SMSC | DELIV (1 | 2 = 3), so a test such as (value &amp;
    /// SMS_CALLBACK_DELIV) != 0 is true for both DELIV and BOTH, even though the enum has no Flags
    /// attribute.
    /// </summary>
    public enum eSMSCallbackType
    {
        
        SMS_CALLBACK_NONE = 0,
        
        SMS_CALLBACK_SMSC = 1,
        
        SMS_CALLBACK_DELIV = 2,
        
        SMS_CALLBACK_BOTH = 3,
    }
    
    public enum eSMSCommunicationType
    {
        
        SMS_COMMS_HTTP = 0,
        
        SMS_COMMS_SSL = 1,
    }
    
    public enum eSMSConcatType
    {
        
        SMS_CONCAT_NONE = 0,
        
        SMS_CONCAT_1_MSG = 1,
        
        SMS_CONCAT_2_MSG = 2,
        
        SMS_CONCAT_3_MSG = 3,
    }
    
    /// <summary>
    /// Codes are sparse and grouped by hundreds (0 to 5, 95 to 99, 101 to 117, 201 to 202, 301 to
    /// 302, 606 to 611, 700 to 701). Numbers such as 116 have no member, so casting an arbitrary
    /// int can yield an unnamed value.
    /// </summary>
    public enum eSMSErrors
    {
        
        SMS_ERR_NONE = 0,
        
        SMS_ERR_AUTH_FAILED = 1,
        
        SMS_ERR_INV_USER_PASSWD = 2,
        
        SMS_ERR_SESSION_EXP = 3,
        
        SMS_ERR_ACC_FROZEN = 4,
        
        SMS_ERR_MISS_SESSION_ID = 5,
        
        SMS_ERR_TALK_TO_PROXY_FAILED = 95,
        
        SMS_ERR_TALK_VIA_PROXY = 96,
        
        SMS_ERR_BASE_URL_INV_URL = 97,
        
        SMS_ERR_BASE_URL_INV_HASH_KEY = 98,
        
        SMS_ERR_COMMUNICATION = 99,
        
        SMS_ERR_INV_PARAMETER = 101,
        
        SMS_ERR_INV_UDH = 102,
        
        SMS_ERR_UNKNOWN_APIMSGID = 103,
        
        SMS_ERR_UNKNOWN_CLIMSGID = 104,
        
        SMS_ERR_INV_DEST_ADDR = 105,
        
        SMS_ERR_INV_SRC_ADDR = 106,
        
        SMS_ERR_EMPTY_MESSAGE = 107,
        
        SMS_ERR_INV_APIID = 108,
        
        SMS_ERR_MISS_MSG_ID = 109,
        
        SMS_ERR_EMAIL_MSG = 110,
        
        SMS_ERR_INVALID_PROTOCOL = 111,
        
        SMS_ERR_INVALID_MSG_TYPE = 112,
        
        SMS_ERR_MAX_PARTS_EXCEEDED = 113,
        
        SMS_ERR_CANNOT_ROUTE_MSG = 114,
        
        SMS_ERR_MSG_EXPIRED = 115,
        
        SMS_ERR_THROTTLE_LIMIT_EXCEEDED = 117,
        
        SMS_ERR_INV_BATCH_ID = 201,
        
        SMS_ERR_NO_BATCH_TEMPLATE = 202,
        
        SMS_ERR_NO_CREDIT_LEFT = 301,
        
        SMS_ERR_MAX_ALLOWED_CREDIT = 302,
        
        SMS_ERR_INVALID_TOKEN = 606,
        
        SMS_ERR_EXPIRED_TOKEN = 607,
        
        SMS_ERR_ACCOUNT_ALREADY_ACTIVATED = 610,
        
        SMS_ERR_ACTIVATION_FAILED = 611,
        
        SMS_ERR_INVALID_PARAMETERS = 700,
        
        SMS_ERR_DUPLICATE_USERNAME = 701,
    }
    
    public enum eSMSEscalate
    {
        
        SMS_ESCALATE_OFF = 0,
        
        SMS_ESCALATE_WITHIN_60SECS = 1,
        
        SMS_ESCALATE_WITHIN_30SECS = 2,
    }
    
    /// <summary>
    /// Starts at 1, so the default 0 is not a connection mode.
    /// </summary>
    public enum eSMSInetConnection
    {
        
        SMS_INET_DIRECT = 1,
        
        SMS_INET_PRECONFIG = 2,
        
        SMS_INET_PRECONFIG_NO_RUN = 3,
        
        SMS_INET_PROXY = 4,
    }
    
    /// <summary>
    /// Values begin at 1, so the default 0 is not a defined status.
    /// </summary>
    public enum eSMSMsgStatus
    {
        
        SMS_MSG_UNKNOWN = 1,
        
        SMS_MSG_QUEUED = 2,
        
        SMS_MSG_DELIVERED = 3,
        
        SMS_MSG_RECEIVED = 4,
        
        SMS_MSG_ERR_WITH_MSG = 5,
        
        SMS_MSG_CANCELLED = 6,
        
        SMS_MSG_ERR_DELIVERING_MSG = 7,
        
        SMS_MSG_OK = 8,
        
        SMS_MSG_ROUTING_ERROR = 9,
        
        SMS_MSG_EXPIRED = 10,
        
        SMS_MSG_QUEUED_LATER_DELIV = 11,
    }
    
    /// <summary>
    /// Value 2 is skipped, so casting 2 yields an unnamed value.
    /// </summary>
    public enum eSMSMsgType
    {
        
        SMS_TYPE_TEXT = 0,
        
        SMS_TYPE_FLASH = 1,
        
        SMS_TYPE_NOKIA_OLOGO = 3,
        
        SMS_TYPE_NOKIA_GLOGO = 4,
        
        SMS_TYPE_NOKIA_PICMSG = 5,
        
        SMS_TYPE_NOKIA_RINGTONE = 6,
        
        SMS_TYPE_NOKIA_CLEAN_LOGO = 7,
        
        SMS_TYPE_NOKIA_VCARD = 8,
        
        SMS_TYPE_NOKIA_EVENT_CAL = 9,
        
        SMS_TYPE_NOKIA_RTTL = 10,
    }
    
    /// <summary>
    /// Every feature except the default is a distinct power of two, so features combine with
    /// bitwise OR; SMS_REQ_FEAT_DEFAULT = 3 is TEXT | 8BIT (1 | 2).
    /// </summary>
    public enum eSMSReqFeatures
    {
        
        SMS_REQ_FEAT_TEXT = 1,
        
        SMS_REQ_FEAT_8BIT = 2,
        
        SMS_REQ_FEAT_UDH = 4,
        
        SMS_REQ_FEAT_UCS2 = 8,
        
        SMS_REQ_FEAT_ALPHA = 16,
        
        SMS_REQ_FEAT_NUMER = 32,
        
        SMS_REQ_FEAT_FLASH = 512,
        
        SMS_REQ_FEAT_DELIVACK = 8192,
        
        SMS_REQ_FEAT_CONCAT = 16384,
        
        SMS_REQ_FEAT_DEFAULT = 3,
    }
    
    public enum eSMSSendQueue
    {
        
        SMS_QUEUE_1ST = 1,
        
        SMS_QUEUE_2ND = 2,
        
        SMS_QUEUE_3RD = 3,
        
        /// <summary>
        /// SMS_QUEUE_DEFAULT shares the value 3 with SMS_QUEUE_3RD, so the two compare equal and
        /// converting 3 back to a name may return either one.
        /// </summary>
        SMS_QUEUE_DEFAULT = 3,
    }
}
